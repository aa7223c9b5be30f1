' Stand-in for LLBLGen Pro's ORM support classes: entity factories, which make new entities for collections and fetches.
Namespace SD.LLBLGen.Pro.ORMSupportClasses
    Public Interface IEntityFactory2
        Function Create() As EntityBase2
    End Interface

    Public Class EntityFactoryBase2(Of TEntity As {EntityBase2, New})
        Implements IEntityFactory2

        Public Function Create() As EntityBase2 Implements IEntityFactory2.Create
            Return New TEntity()
        End Function
    End Class
End Namespace
