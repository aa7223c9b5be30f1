' Stand-in for LLBLGen Pro's ORM support classes: the context type, only used as the type of a property set to Nothing.
Namespace SD.LLBLGen.Pro.ORMSupportClasses
    Public Class Context
    End Class
End Namespace
