Namespace DAL
    ''' <summary>
    ''' Members take values 0 through 8 in declaration order, one for each entity whose field-index
    ''' enum follows below.
    ''' </summary>
    Public Enum EntityType
        AdministratieInstellingenEntity
        AfdelingEntity
        BoekjaarEntity
        FeestdagEntity
        MutatieEntity
        MutatieTypeEntity
        SysteemInstellingenEntity
        VestigingEntity
        WerknemerEntity
    End Enum

    ''' <summary>
    ''' Member order sets each field's zero-based index, so members must not be reordered or
    ''' inserted in the middle.
    ''' </summary>
    Public Enum AdministratieInstellingenFieldIndex
        Id
        Bedrijfsnaam
        BedrijfsLogo
        UrenMaandag
        UrenDinsdag
        UrenWoensdag
        UrenDonderdag
        UrenVrijdag
        UrenZaterdag
        UrenZondag
        VrijeUren
        BoekjaarBeginmaand
        AdvUren
        ''' <summary>
        ''' AmountOfFields stays last, so its value equals the number of fields before it: Id is 0
        ''' and AdvUren is 12, giving 13. New fields belong just above it.
        ''' </summary>
        AmountOfFields
    End Enum

    Public Enum AfdelingFieldIndex
        Id
        Naam
        ''' <summary>
        ''' Id is 0 and Naam is 1, so AmountOfFields is 2.
        ''' </summary>
        AmountOfFields
    End Enum

    Public Enum BoekjaarFieldIndex
        Id
        Omschrijving
        Begindatum
        Einddatum
        AmountOfFields
    End Enum

    Public Enum FeestdagFieldIndex
        Id
        Omschrijving
        Datum
        AmountOfFields
    End Enum

    Public Enum MutatieFieldIndex
        Id
        WerknemerId
        MutatieTypeId
        Datum
        Uren
        Omschrijving
        Vervaldatum
        ''' <summary>
        ''' With Id at 0 and Vervaldatum at 6, AmountOfFields is 7.
        ''' </summary>
        AmountOfFields
    End Enum

    Public Enum MutatieTypeFieldIndex
        Id
        Sorteernummer
        Naam
        Opbouw
        Adv
        AmountOfFields
    End Enum

    Public Enum SysteemInstellingenFieldIndex
        Id
        VersionAppMin
        VersionDb
        AmountOfFields
    End Enum

    Public Enum VestigingFieldIndex
        Id
        Naam
        AmountOfFields
    End Enum

    Public Enum WerknemerFieldIndex
        Id
        Code
        Voorletters
        Tussenvoegsel
        Achternaam
        Voornaam
        ''' <summary>
        ''' VestigingId is index 6 and AfdelingId is index 7 within this enum, separate from the Id
        ''' index 0 in VestigingFieldIndex and AfdelingFieldIndex.
        ''' </summary>
        VestigingId
        AfdelingId
        UrenMaandag
        UrenDinsdag
        UrenWoensdag
        UrenDonderdag
        UrenVrijdag
        UrenZaterdag
        UrenZondag
        VrijeUrenStandaard
        VrijeUrenExtra
        NietActief
        DatumInDienst
        DatumUitDienst
        Memo
        AdvUren
        ''' <summary>
        ''' Twenty-two fields come before this member (Id at 0 through AdvUren at 21), so its value
        ''' is 22.
        ''' </summary>
        AmountOfFields
    End Enum
End Namespace
