' Stand-in for LLBLGen Pro's ORM support classes: the adapter that fetches, saves and deletes entities in SQLite.
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace SD.LLBLGen.Pro.ORMSupportClasses
    ' Table = entity name without "Entity", one column per field, Id (the first field) the INTEGER PRIMARY KEY.
    ' Dates are stored as text in DateFormat.
    Public MustInherit Class DataAccessAdapterBase
        Implements IDisposable

        Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        Private ReadOnly _connection As SqliteConnection

        Protected Sub New(connectionString As String)
            _connection = New SqliteConnection(connectionString)
            _connection.Open()
        End Sub

        ' Replaces the collection's contents by all rows of its entity type, ordered by Id.
        Public Sub FetchEntityCollection(collectionToFill As IEntityCollection2)
            Dim prototype = collectionToFill.EntityFactoryToUse.Create()
            collectionToFill.Clear()
            Using reader = Command("SELECT " & String.Join(", ", prototype.FieldNames) & " FROM " & TableName(prototype) & " ORDER BY Id", Nothing).ExecuteReader()
                While reader.Read()
                    Dim entity = collectionToFill.EntityFactoryToUse.Create()
                    Load(entity, reader)
                    collectionToFill.Add(entity)
                End While
            End Using
        End Sub

        Public Function SaveEntity(entity As EntityBase2) As Boolean
            Dim columns = entity.FieldNames.Skip(1)
            If entity.IsNew Then
                Command("INSERT INTO " & TableName(entity) & " (" & String.Join(", ", columns) & ") VALUES (" &
                        String.Join(", ", columns.Select(Function(c) "@" & c)) & ")", entity).ExecuteNonQuery()
                entity.SetNewFieldValue(0, CInt(Command("SELECT last_insert_rowid()", Nothing).ExecuteScalar()))
            ElseIf entity.IsDirty Then
                Command("UPDATE " & TableName(entity) & " SET " & String.Join(", ", columns.Select(Function(c) c & " = @" & c)) &
                        " WHERE Id = @Id", entity).ExecuteNonQuery()
            End If
            entity.IsNew = False
            entity.IsDirty = False
            Return True
        End Function

        ' Saves the new and changed entities; returns how many.
        Public Function SaveEntityCollection(collection As IEntityCollection2) As Integer
            Dim count = 0
            For Each entity As EntityBase2 In collection
                If entity.IsNew OrElse entity.IsDirty Then
                    SaveEntity(entity)
                    count += 1
                End If
            Next
            Return count
        End Function

        Public Function DeleteEntity(entity As EntityBase2) As Boolean
            Return Command("DELETE FROM " & TableName(entity) & " WHERE Id = @Id", entity).ExecuteNonQuery() > 0
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            _connection.Dispose()
        End Sub

        Private Shared Function TableName(entity As EntityBase2) As String
            Return entity.LLBLGenProEntityName.Substring(0, entity.LLBLGenProEntityName.Length - "Entity".Length)
        End Function

        ' A command with a parameter @Field per field of the entity (if any).
        Private Function Command(sql As String, entity As EntityBase2) As SqliteCommand
            Dim result = New SqliteCommand(sql, _connection)
            If entity Is Nothing Then Return result
            For i = 0 To entity.FieldNames.Length - 1
                Dim value = entity.Values(i)
                If TypeOf value Is Date Then value = CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
                result.Parameters.AddWithValue("@" & entity.FieldNames(i), If(value, DBNull.Value))
            Next
            Return result
        End Function

        ' Reads a row (columns in field order) into the entity, converting each value to its property's type.
        Private Shared Sub Load(entity As EntityBase2, reader As SqliteDataReader)
            For i = 0 To entity.FieldNames.Length - 1
                Dim value = reader.GetValue(i)
                Dim type = entity.FieldType(i)
                type = If(Nullable.GetUnderlyingType(type), type)
                If value Is DBNull.Value Then
                    value = Nothing
                ElseIf type Is GetType(Date) Then
                    value = Date.ParseExact(CStr(value), DateFormat, CultureInfo.InvariantCulture)
                ElseIf type IsNot GetType(Byte()) Then
                    value = Convert.ChangeType(value, type, CultureInfo.InvariantCulture)
                End If
                entity.Values(i) = value
            Next
            entity.IsNew = False
            entity.IsDirty = False
        End Sub
    End Class
End Namespace
