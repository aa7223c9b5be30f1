' Stand-in for LLBLGen Pro's ORM support classes: the base of every entity, holding its field values and state.
Namespace SD.LLBLGen.Pro.ORMSupportClasses
    Public MustInherit Class EntityBase2
        Implements INotifyPropertyChanged

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ' Field names in FieldIndex order; the adapter reads and writes Values directly.
        Friend ReadOnly FieldNames As String()
        Friend ReadOnly Values As Object()

        Protected Sub New(entityName As String, fieldIndexType As Type)
            LLBLGenProEntityName = entityName
            FieldNames = [Enum].GetNames(fieldIndexType).Where(Function(n) n <> "AmountOfFields").ToArray()
            ReDim Values(FieldNames.Length - 1)
            ' A field of a non-nullable value type starts at its default (0, False), not Nothing.
            For i = 0 To FieldNames.Length - 1
                Dim t = FieldType(i)
                If t.IsValueType AndAlso Nullable.GetUnderlyingType(t) Is Nothing Then Values(i) = Activator.CreateInstance(t)
            Next
            IsNew = True
        End Sub

        <Browsable(False)>
        Public ReadOnly Property LLBLGenProEntityName As String
        <Browsable(False)>
        Public Property IsNew As Boolean
        <Browsable(False)>
        Public Property IsDirty As Boolean

        ' The type of the entity's property named as the field.
        Friend Function FieldType(fieldIndex As Integer) As Type
            Return Me.GetType().GetProperty(FieldNames(fieldIndex)).PropertyType
        End Function

        Public Function GetCurrentFieldValue(fieldIndex As Integer) As Object
            Return Values(fieldIndex)
        End Function

        Public Sub SetNewFieldValue(fieldIndex As Integer, value As Object)
            If Equals(Values(fieldIndex), value) Then Return
            Values(fieldIndex) = value
            IsDirty = True
            OnPropertyChanged(FieldNames(fieldIndex))
        End Sub

        Protected Overridable Sub OnPropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
