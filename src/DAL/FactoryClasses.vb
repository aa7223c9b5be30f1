' Generated-style entity factories: one per entity class, used by collections and fetches to make entities.
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Verlofregistratie.DAL.EntityClasses

Namespace DAL.FactoryClasses
    ''' <summary>
    ''' Each factory here adds nothing to EntityFactoryBase2; its type argument alone sets the
    ''' entity it creates, and callers such as Verwerken pass a new instance to Ophalen.
    ''' </summary>
    Public Class AdministratieInstellingenEntityFactory
        Inherits EntityFactoryBase2(Of AdministratieInstellingenEntity)
    End Class

    Public Class AfdelingEntityFactory
        Inherits EntityFactoryBase2(Of AfdelingEntity)
    End Class

    Public Class BoekjaarEntityFactory
        Inherits EntityFactoryBase2(Of BoekjaarEntity)
    End Class

    Public Class FeestdagEntityFactory
        Inherits EntityFactoryBase2(Of FeestdagEntity)
    End Class

    Public Class MutatieEntityFactory
        Inherits EntityFactoryBase2(Of MutatieEntity)
    End Class

    Public Class MutatieTypeEntityFactory
        Inherits EntityFactoryBase2(Of MutatieTypeEntity)
    End Class

    Public Class VestigingEntityFactory
        Inherits EntityFactoryBase2(Of VestigingEntity)
    End Class

    ''' <summary>
    ''' WerknemerEntityFactory serves JaarovergangForm, VakantieplannerForm and Werknemers alike.
    ''' </summary>
    Public Class WerknemerEntityFactory
        Inherits EntityFactoryBase2(Of WerknemerEntity)
    End Class
End Namespace
