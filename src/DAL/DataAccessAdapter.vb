' Generated-style adapter for the program's SQLite database, with the choice between the live and the sample database.
Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace DAL.DatabaseSpecific
    Public Class DataAccessAdapter
        Inherits DataAccessAdapterBase

        ' Opens the database in use (DatabasePad), making it first if the file does not exist.
        Public Sub New()
            MyBase.New(OpenDatabase())
        End Sub

        ' <ApplicationData>/Verlofregistratie: where both databases live by default.
        Public Shared ReadOnly Property DatabaseMap As String
            Get
                Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Verlofregistratie")
            End Get
        End Property

        Public Shared ReadOnly Property VoorbeeldDatabasePad As String
            Get
                Return IO.Path.Combine(DatabaseMap, "Voorbeeld.db")
            End Get
        End Property

        ' My.Settings.LiveDatabasePad, or DatabaseMap/Verlofregistratie.db when that is empty.
        Public Shared Property LiveDatabasePad As String
            Get
                If String.IsNullOrEmpty(My.Settings.LiveDatabasePad) Then Return IO.Path.Combine(DatabaseMap, "Verlofregistratie.db")
                Return My.Settings.LiveDatabasePad
            End Get
            Set(value As String)
                My.Settings.LiveDatabasePad = value
            End Set
        End Property

        ' True: the sample database is in use; False: the live database.
        Public Shared Property VoorbeeldDatabaseGebruiken As Boolean
            Get
                Return My.Settings.VoorbeeldDatabaseGebruiken
            End Get
            Set(value As Boolean)
                My.Settings.VoorbeeldDatabaseGebruiken = value
            End Set
        End Property

        ' The file of the database in use.
        Public Shared ReadOnly Property DatabasePad As String
            Get
                Return If(VoorbeeldDatabaseGebruiken, VoorbeeldDatabasePad, LiveDatabasePad)
            End Get
        End Property

        ' The SQL files (Schema.sql, Voorbeelddata.sql): Database/ beside the program's assembly
        ' (CodeBase: its original folder, also when a test runner runs a shadow copy).
        Public Shared ReadOnly Property ScriptMap As String
            Get
                Return IO.Path.Combine(IO.Path.GetDirectoryName(New Uri(GetType(DataAccessAdapter).Assembly.CodeBase).LocalPath), "Database")
            End Get
        End Property

        ' Makes the database in use from the SQL files if its file does not exist yet; returns its connection string.
        Private Shared Function OpenDatabase() As String
            Dim pad = DatabasePad
            Dim connectionString = "Data Source=" & pad
            If Not IO.File.Exists(pad) Then
                Dim sql = IO.File.ReadAllText(IO.Path.Combine(ScriptMap, "Schema.sql"))
                If VoorbeeldDatabaseGebruiken Then sql &= vbLf & IO.File.ReadAllText(IO.Path.Combine(ScriptMap, "Voorbeelddata.sql"))
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(pad)))
                Using connection As New Mono.Data.Sqlite.SqliteConnection(connectionString)
                    connection.Open()
                    Using command As New Mono.Data.Sqlite.SqliteCommand(sql, connection)
                        command.ExecuteNonQuery()
                    End Using
                End Using
            End If
            Return connectionString
        End Function
    End Class
End Namespace
