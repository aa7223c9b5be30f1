' Generated-style entity classes: one per table, each field a property over the entity's field values.
Imports SD.LLBLGen.Pro.ORMSupportClasses

Namespace DAL.EntityClasses
    ''' <summary>
    ''' This entity holds the settings row that AdministratieInstellingenForm binds and edits, and
    ''' Licentiehouder takes Bedrijfsnaam from the first row fetched. Like every entity in this
    ''' file, each property reads its field through GetCurrentFieldValue and writes through
    ''' SetNewFieldValue, so the entity tracks the change for the adapter's SaveEntityCollection.
    ''' </summary>
    Public Class AdministratieInstellingenEntity
        Inherits EntityBase2

        Public Sub New()
            ' The entity name and the field index enum type tell the base class which fields the
            ' entity has. Every property below reads and writes by a member of that enum.
            MyBase.New("AdministratieInstellingenEntity", GetType(AdministratieInstellingenFieldIndex))
        End Sub

        Public Property Id As Integer
            Get
                ' CInt turns a Nothing field value into 0 rather than failing.
                Return CInt(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.Id))
            End Get
            Set(value As Integer)
                SetNewFieldValue(AdministratieInstellingenFieldIndex.Id, value)
            End Set
        End Property

        Public Property Bedrijfsnaam As String
            Get
                ' Licentiehouder returns this value as the licence holder. CStr keeps Nothing as
                ' Nothing, so an unset name reaches the caller as Nothing, the same result as
                ' having no settings row.
                Return CStr(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.Bedrijfsnaam))
            End Get
            Set(value As String)
                SetNewFieldValue(AdministratieInstellingenFieldIndex.Bedrijfsnaam, value)
            End Set
        End Property

        Public Property BedrijfsLogo As Byte()
            Get
                ' Holds the raw bytes LogoLaden reads from the chosen image file, or Nothing after
                ' the logo is deleted. DirectCast keeps Nothing as Nothing instead of converting
                ' it.
                Return DirectCast(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.BedrijfsLogo), Byte())
            End Get
            Set(value As Byte())
                SetNewFieldValue(AdministratieInstellingenFieldIndex.BedrijfsLogo, value)
            End Set
        End Property

        Public Property UrenMaandag As Decimal
            Get
                ' The settings keep hours per weekday from Monday to Sunday in the same shape as
                ' WerknemerEntity. CDec gives 0 for a Nothing value.
                Return CDec(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.UrenMaandag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(AdministratieInstellingenFieldIndex.UrenMaandag, value)
            End Set
        End Property

        Public Property UrenDinsdag As Decimal
            Get
                Return CDec(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.UrenDinsdag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(AdministratieInstellingenFieldIndex.UrenDinsdag, value)
            End Set
        End Property

        Public Property UrenWoensdag As Decimal
            Get
                Return CDec(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.UrenWoensdag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(AdministratieInstellingenFieldIndex.UrenWoensdag, value)
            End Set
        End Property

        Public Property UrenDonderdag As Decimal
            Get
                Return CDec(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.UrenDonderdag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(AdministratieInstellingenFieldIndex.UrenDonderdag, value)
            End Set
        End Property

        Public Property UrenVrijdag As Decimal
            Get
                Return CDec(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.UrenVrijdag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(AdministratieInstellingenFieldIndex.UrenVrijdag, value)
            End Set
        End Property

        Public Property UrenZaterdag As Decimal
            Get
                Return CDec(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.UrenZaterdag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(AdministratieInstellingenFieldIndex.UrenZaterdag, value)
            End Set
        End Property

        Public Property UrenZondag As Decimal
            Get
                Return CDec(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.UrenZondag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(AdministratieInstellingenFieldIndex.UrenZondag, value)
            End Set
        End Property

        Public Property VrijeUren As Decimal
            Get
                Return CDec(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.VrijeUren))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(AdministratieInstellingenFieldIndex.VrijeUren, value)
            End Set
        End Property

        Public Property BoekjaarBeginmaand As Integer
            Get
                ' PopulateDefaults sets 1 on a new settings row. The setter accepts any Integer,
                ' and no range is kept here.
                Return CInt(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.BoekjaarBeginmaand))
            End Get
            Set(value As Integer)
                SetNewFieldValue(AdministratieInstellingenFieldIndex.BoekjaarBeginmaand, value)
            End Set
        End Property

        Public Property AdvUren As Decimal
            Get
                Return CDec(GetCurrentFieldValue(AdministratieInstellingenFieldIndex.AdvUren))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(AdministratieInstellingenFieldIndex.AdvUren, value)
            End Set
        End Property
    End Class

    Public Class AfdelingEntity
        Inherits EntityBase2

        Public Sub New()
            MyBase.New("AfdelingEntity", GetType(AfdelingFieldIndex))
        End Sub

        Public Property Id As Integer
            Get
                Return CInt(GetCurrentFieldValue(AfdelingFieldIndex.Id))
            End Get
            Set(value As Integer)
                SetNewFieldValue(AfdelingFieldIndex.Id, value)
            End Set
        End Property

        Public Property Naam As String
            Get
                Return CStr(GetCurrentFieldValue(AfdelingFieldIndex.Naam))
            End Get
            Set(value As String)
                SetNewFieldValue(AfdelingFieldIndex.Naam, value)
            End Set
        End Property
    End Class

    Public Class BoekjaarEntity
        Inherits EntityBase2

        Public Sub New()
            ' Begindatum and Einddatum bound a boekjaar on both ends. InBoekjaar compares date
            ' parts with >= and <=, so both the first and the last day belong to it.
            MyBase.New("BoekjaarEntity", GetType(BoekjaarFieldIndex))
        End Sub

        Public Property Id As Integer
            Get
                Return CInt(GetCurrentFieldValue(BoekjaarFieldIndex.Id))
            End Get
            Set(value As Integer)
                SetNewFieldValue(BoekjaarFieldIndex.Id, value)
            End Set
        End Property

        Public Property Omschrijving As String
            Get
                Return CStr(GetCurrentFieldValue(BoekjaarFieldIndex.Omschrijving))
            End Get
            Set(value As String)
                SetNewFieldValue(BoekjaarFieldIndex.Omschrijving, value)
            End Set
        End Property

        Public Property Begindatum As Date
            Get
                Return CDate(GetCurrentFieldValue(BoekjaarFieldIndex.Begindatum))
            End Get
            Set(value As Date)
                SetNewFieldValue(BoekjaarFieldIndex.Begindatum, value)
            End Set
        End Property

        Public Property Einddatum As Date
            Get
                ' Vervaldatum counts from the day after this date. An Einddatum on the last day of
                ' a month therefore gives a standard lapse date on the first day of the month six
                ' months after the following one. CDate gives Date.MinValue for a Nothing value.
                Return CDate(GetCurrentFieldValue(BoekjaarFieldIndex.Einddatum))
            End Get
            Set(value As Date)
                SetNewFieldValue(BoekjaarFieldIndex.Einddatum, value)
            End Set
        End Property
    End Class

    Public Class FeestdagEntity
        Inherits EntityBase2

        Public Sub New()
            MyBase.New("FeestdagEntity", GetType(FeestdagFieldIndex))
        End Sub

        Public Property Id As Integer
            Get
                Return CInt(GetCurrentFieldValue(FeestdagFieldIndex.Id))
            End Get
            Set(value As Integer)
                SetNewFieldValue(FeestdagFieldIndex.Id, value)
            End Set
        End Property

        Public Property Omschrijving As String
            Get
                Return CStr(GetCurrentFieldValue(FeestdagFieldIndex.Omschrijving))
            End Get
            Set(value As String)
                SetNewFieldValue(FeestdagFieldIndex.Omschrijving, value)
            End Set
        End Property

        Public Property Datum As Date
            Get
                ' CDate gives Date.MinValue for a Nothing value, as with the other date fields
                ' that are not nullable.
                Return CDate(GetCurrentFieldValue(FeestdagFieldIndex.Datum))
            End Get
            Set(value As Date)
                SetNewFieldValue(FeestdagFieldIndex.Datum, value)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One hours entry for a werknemer. Its MutatieTypeEntity decides, through Opbouw, whether
    ''' Saldo adds or subtracts the hours, and, through Adv, whether they count toward the ADV
    ''' balance or the leave balance.
    ''' </summary>
    Public Class MutatieEntity
        Inherits EntityBase2

        Public Sub New()
            MyBase.New("MutatieEntity", GetType(MutatieFieldIndex))
        End Sub

        Public Property Id As Integer
            Get
                Return CInt(GetCurrentFieldValue(MutatieFieldIndex.Id))
            End Get
            Set(value As Integer)
                SetNewFieldValue(MutatieFieldIndex.Id, value)
            End Set
        End Property

        Public Property WerknemerId As Integer
            Get
                Return CInt(GetCurrentFieldValue(MutatieFieldIndex.WerknemerId))
            End Get
            Set(value As Integer)
                SetNewFieldValue(MutatieFieldIndex.WerknemerId, value)
            End Set
        End Property

        Public Property MutatieTypeId As Integer
            Get
                ' Saldo joins on this Id, so a mutation whose type is missing from the list passed
                ' in drops out of the sum. Verlofberekening also casts it to MutatieSoort, so Ids
                ' 1 to 6 select the lapse rules in Vervaldatum, and any other Id gives no lapse
                ' date.
                Return CInt(GetCurrentFieldValue(MutatieFieldIndex.MutatieTypeId))
            End Get
            Set(value As Integer)
                SetNewFieldValue(MutatieFieldIndex.MutatieTypeId, value)
            End Set
        End Property

        Public Property Datum As Date
            Get
                ' InBoekjaar assigns a mutation to a boekjaar by the date part alone, so a time of
                ' day never moves it out of its last day.
                Return CDate(GetCurrentFieldValue(MutatieFieldIndex.Datum))
            End Get
            Set(value As Date)
                SetNewFieldValue(MutatieFieldIndex.Datum, value)
            End Set
        End Property

        Public Property Uren As Decimal
            Get
                ' The sign comes from the type rather than from this value. Saldo adds Uren for
                ' accrual types and subtracts it for the others, so 40 accrued and 16 taken give
                ' 24.
                Return CDec(GetCurrentFieldValue(MutatieFieldIndex.Uren))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(MutatieFieldIndex.Uren, value)
            End Set
        End Property

        Public Property Omschrijving As String
            Get
                ' Mutations that carry a balance into the next boekjaar carry the text of
                ' SaldoVorigJaar here.
                Return CStr(GetCurrentFieldValue(MutatieFieldIndex.Omschrijving))
            End Get
            Set(value As String)
                SetNewFieldValue(MutatieFieldIndex.Omschrijving, value)
            End Set
        End Property

        Public Property Vervaldatum As Date?
            Get
                ' When set, UrenPerVervaldatum groups the accrual by this date. When it is
                ' Nothing, the group uses Vervaldatum(soort, boekjaar), and groups without any
                ' date sort last as Date.MaxValue. For example, 40 hours lapsing first and 80
                ' later, with 50 taken, leave 0 and 70.
                Return DirectCast(GetCurrentFieldValue(MutatieFieldIndex.Vervaldatum), Date?)
            End Get
            Set(value As Date?)
                SetNewFieldValue(MutatieFieldIndex.Vervaldatum, value)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The kinds of mutation, whose fixed rows match MutatieSoort by Id.
    ''' </summary>
    Public Class MutatieTypeEntity
        Inherits EntityBase2

        Public Sub New()
            MyBase.New("MutatieTypeEntity", GetType(MutatieTypeFieldIndex))
        End Sub

        Public Property Id As Integer
            Get
                Return CInt(GetCurrentFieldValue(MutatieTypeFieldIndex.Id))
            End Get
            Set(value As Integer)
                SetNewFieldValue(MutatieTypeFieldIndex.Id, value)
            End Set
        End Property

        Public Property Sorteernummer As Integer
            Get
                Return CInt(GetCurrentFieldValue(MutatieTypeFieldIndex.Sorteernummer))
            End Get
            Set(value As Integer)
                SetNewFieldValue(MutatieTypeFieldIndex.Sorteernummer, value)
            End Set
        End Property

        Public Property Naam As String
            Get
                Return CStr(GetCurrentFieldValue(MutatieTypeFieldIndex.Naam))
            End Get
            Set(value As String)
                SetNewFieldValue(MutatieTypeFieldIndex.Naam, value)
            End Set
        End Property

        Public Property Opbouw As Boolean
            Get
                ' True adds the hours to the balance and False takes them off, both in Saldo and
                ' in UrenPerVervaldatum. In UrenPerVervaldatum, the hours taken are used up
                ' against the earliest lapse date first.
                Return CBool(GetCurrentFieldValue(MutatieTypeFieldIndex.Opbouw))
            End Get
            Set(value As Boolean)
                SetNewFieldValue(MutatieTypeFieldIndex.Opbouw, value)
            End Set
        End Property

        Public Property Adv As Boolean
            Get
                ' This flag splits the types into ADV and leave. Saldo and UrenPerVervaldatum each
                ' keep only the types whose Adv equals their adv argument, so one call never mixes
                ' the two balances.
                Return CBool(GetCurrentFieldValue(MutatieTypeFieldIndex.Adv))
            End Get
            Set(value As Boolean)
                SetNewFieldValue(MutatieTypeFieldIndex.Adv, value)
            End Set
        End Property
    End Class

    Public Class VestigingEntity
        Inherits EntityBase2

        Public Sub New()
            MyBase.New("VestigingEntity", GetType(VestigingFieldIndex))
        End Sub

        Public Property Id As Integer
            Get
                Return CInt(GetCurrentFieldValue(VestigingFieldIndex.Id))
            End Get
            Set(value As Integer)
                SetNewFieldValue(VestigingFieldIndex.Id, value)
            End Set
        End Property

        Public Property Naam As String
            Get
                Return CStr(GetCurrentFieldValue(VestigingFieldIndex.Naam))
            End Get
            Set(value As String)
                SetNewFieldValue(VestigingFieldIndex.Naam, value)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A werknemer with weekly hours per day and name parts. VolledigeNaam and
    ''' AchternaamVoorlettersVoornaam are built from those parts on each read and are not fields.
    ''' </summary>
    Public Class WerknemerEntity
        Inherits EntityBase2

        Public Sub New()
            MyBase.New("WerknemerEntity", GetType(WerknemerFieldIndex))
        End Sub

        Public Property Id As Integer
            Get
                Return CInt(GetCurrentFieldValue(WerknemerFieldIndex.Id))
            End Get
            Set(value As Integer)
                SetNewFieldValue(WerknemerFieldIndex.Id, value)
            End Set
        End Property

        Public Property Code As String
            Get
                Return CStr(GetCurrentFieldValue(WerknemerFieldIndex.Code))
            End Get
            Set(value As String)
                SetNewFieldValue(WerknemerFieldIndex.Code, value)
            End Set
        End Property

        Public Property Voorletters As String
            Get
                Return CStr(GetCurrentFieldValue(WerknemerFieldIndex.Voorletters))
            End Get
            Set(value As String)
                SetNewFieldValue(WerknemerFieldIndex.Voorletters, value)
            End Set
        End Property

        Public Property Tussenvoegsel As String
            Get
                Return CStr(GetCurrentFieldValue(WerknemerFieldIndex.Tussenvoegsel))
            End Get
            Set(value As String)
                SetNewFieldValue(WerknemerFieldIndex.Tussenvoegsel, value)
            End Set
        End Property

        Public Property Achternaam As String
            Get
                Return CStr(GetCurrentFieldValue(WerknemerFieldIndex.Achternaam))
            End Get
            Set(value As String)
                SetNewFieldValue(WerknemerFieldIndex.Achternaam, value)
            End Set
        End Property

        Public Property Voornaam As String
            Get
                Return CStr(GetCurrentFieldValue(WerknemerFieldIndex.Voornaam))
            End Get
            Set(value As String)
                SetNewFieldValue(WerknemerFieldIndex.Voornaam, value)
            End Set
        End Property

        Public Property VestigingId As Integer?
            Get
                ' DirectCast to Integer? keeps a Nothing value as Nothing, where CInt would turn
                ' it into 0.
                Return DirectCast(GetCurrentFieldValue(WerknemerFieldIndex.VestigingId), Integer?)
            End Get
            Set(value As Integer?)
                SetNewFieldValue(WerknemerFieldIndex.VestigingId, value)
            End Set
        End Property

        Public Property AfdelingId As Integer?
            Get
                Return DirectCast(GetCurrentFieldValue(WerknemerFieldIndex.AfdelingId), Integer?)
            End Get
            Set(value As Integer?)
                SetNewFieldValue(WerknemerFieldIndex.AfdelingId, value)
            End Set
        End Property

        Public Property UrenMaandag As Decimal
            Get
                ' WeekUren lists the seven day fields with Monday first. UrenOpDag indexes them
                ' with (DayOfWeek + 6) Mod 7, so Sunday (0) maps to UrenZondag at 6 and Monday (1)
                ' to UrenMaandag at 0.
                Return CDec(GetCurrentFieldValue(WerknemerFieldIndex.UrenMaandag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(WerknemerFieldIndex.UrenMaandag, value)
            End Set
        End Property

        Public Property UrenDinsdag As Decimal
            Get
                Return CDec(GetCurrentFieldValue(WerknemerFieldIndex.UrenDinsdag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(WerknemerFieldIndex.UrenDinsdag, value)
            End Set
        End Property

        Public Property UrenWoensdag As Decimal
            Get
                Return CDec(GetCurrentFieldValue(WerknemerFieldIndex.UrenWoensdag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(WerknemerFieldIndex.UrenWoensdag, value)
            End Set
        End Property

        Public Property UrenDonderdag As Decimal
            Get
                Return CDec(GetCurrentFieldValue(WerknemerFieldIndex.UrenDonderdag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(WerknemerFieldIndex.UrenDonderdag, value)
            End Set
        End Property

        Public Property UrenVrijdag As Decimal
            Get
                Return CDec(GetCurrentFieldValue(WerknemerFieldIndex.UrenVrijdag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(WerknemerFieldIndex.UrenVrijdag, value)
            End Set
        End Property

        Public Property UrenZaterdag As Decimal
            Get
                Return CDec(GetCurrentFieldValue(WerknemerFieldIndex.UrenZaterdag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(WerknemerFieldIndex.UrenZaterdag, value)
            End Set
        End Property

        Public Property UrenZondag As Decimal
            Get
                ' UrenPerDag treats a day with 0 hours as not worked. Eight hours on four days and
                ' 4 on the fifth average 36 / 5 = 7.2, so Dagen turns 14.4 hours into 2 days. With
                ' every day at 0, both functions return 0.
                Return CDec(GetCurrentFieldValue(WerknemerFieldIndex.UrenZondag))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(WerknemerFieldIndex.UrenZondag, value)
            End Set
        End Property

        Public Property VrijeUrenStandaard As Decimal
            Get
                Return CDec(GetCurrentFieldValue(WerknemerFieldIndex.VrijeUrenStandaard))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(WerknemerFieldIndex.VrijeUrenStandaard, value)
            End Set
        End Property

        Public Property VrijeUrenExtra As Decimal
            Get
                Return CDec(GetCurrentFieldValue(WerknemerFieldIndex.VrijeUrenExtra))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(WerknemerFieldIndex.VrijeUrenExtra, value)
            End Set
        End Property

        Public Property NietActief As Boolean
            Get
                Return CBool(GetCurrentFieldValue(WerknemerFieldIndex.NietActief))
            End Get
            Set(value As Boolean)
                SetNewFieldValue(WerknemerFieldIndex.NietActief, value)
            End Set
        End Property

        Public Property DatumInDienst As Date?
            Get
                ' DirectCast to Date? keeps a Nothing value as Nothing instead of turning it into
                ' Date.MinValue.
                Return DirectCast(GetCurrentFieldValue(WerknemerFieldIndex.DatumInDienst), Date?)
            End Get
            Set(value As Date?)
                SetNewFieldValue(WerknemerFieldIndex.DatumInDienst, value)
            End Set
        End Property

        Public Property DatumUitDienst As Date?
            Get
                Return DirectCast(GetCurrentFieldValue(WerknemerFieldIndex.DatumUitDienst), Date?)
            End Get
            Set(value As Date?)
                SetNewFieldValue(WerknemerFieldIndex.DatumUitDienst, value)
            End Set
        End Property

        Public Property Memo As String
            Get
                Return CStr(GetCurrentFieldValue(WerknemerFieldIndex.Memo))
            End Get
            Set(value As String)
                SetNewFieldValue(WerknemerFieldIndex.Memo, value)
            End Set
        End Property

        Public Property AdvUren As Decimal
            Get
                Return CDec(GetCurrentFieldValue(WerknemerFieldIndex.AdvUren))
            End Get
            Set(value As Decimal)
                SetNewFieldValue(WerknemerFieldIndex.AdvUren, value)
            End Set
        End Property

        ' Not persisted: "Voornaam Tussenvoegsel Achternaam", with Voorletters when Voornaam is empty.
        Public ReadOnly Property VolledigeNaam As String
            Get
                ' Voorletters stand in only when Voornaam is Nothing, empty or whitespace. For
                ' example, an empty Voornaam with Voorletters "A.", Tussenvoegsel "de" and
                ' Achternaam "B" gives "A. de B".
                Return Samenvoegen(If(String.IsNullOrWhiteSpace(Voornaam), Voorletters, Voornaam), Tussenvoegsel, Achternaam)
            End Get
        End Property

        ' Not persisted: "Achternaam, Voorletters Tussenvoegsel (Voornaam)", e.g. "Jansen, J.P. van (Jan)"; empty parts left out.
        Public ReadOnly Property AchternaamVoorlettersVoornaam As String
            Get
                ' Voornaam passes through Samenvoegen before it gets its brackets, so its runs of
                ' spaces collapse, and a blank Voornaam adds nothing rather than "()".
                Dim rest = Samenvoegen(Voorletters, Tussenvoegsel, If(String.IsNullOrWhiteSpace(Voornaam), "", "(" & Samenvoegen(Voornaam) & ")"))
                Dim achter = Samenvoegen(Achternaam)
                ' The comma only joins two non-empty parts. Achternaam "B" with Voorletters "A."
                ' gives "B, A."; without an Achternaam the result is just "A.", and with neither
                ' part it is empty.
                Return If(achter = "" OrElse rest = "", achter & rest, achter & ", " & rest)
            End Get
        End Property

        ' The composed names change with their parts, so bound controls are told about them too.
        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            ' The base call comes first, so the changed field is reported before the names built
            ' from it.
            MyBase.OnPropertyChanged(propertyName)
            ' The names are matched as strings. Renaming one of these properties without updating
            ' this list would stop bound controls from refreshing the composed names.
            If {"Voorletters", "Tussenvoegsel", "Achternaam", "Voornaam"}.Contains(propertyName) Then
                MyBase.OnPropertyChanged("VolledigeNaam")
                MyBase.OnPropertyChanged("AchternaamVoorlettersVoornaam")
            End If
        End Sub

        ' The non-empty parts, trimmed, joined by single spaces.
        Private Shared Function Samenvoegen(ParamArray delen As String()) As String
            ' The inner Join puts all parts into one string, so splitting on spaces drops empty
            ' and blank parts and doubled spaces. For example, "A.", "", " van " and "B" give "A.
            ' van B". Nothing parts join as empty strings, and only spaces are split on, so tabs
            ' stay in place.
            Return String.Join(" ", String.Join(" ", delen).Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
        End Function
    End Class
End Namespace
