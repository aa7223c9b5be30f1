' Generated-style helper classes: the non-generic entity collection, whose EntityFactoryToUse sets the entity type.
Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace DAL.HelperClasses
    Public Class EntityCollection
        Inherits EntityCollectionBase2(Of EntityBase2)

        Public Sub New()
        End Sub

        Public Sub New(factory As IEntityFactory2)
            MyBase.New(factory)
        End Sub
    End Class
End Namespace
