Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.EntityClasses
Imports Verlofregistratie.DAL.HelperClasses

Namespace Business
    ''' <summary>
    ''' The fixed MutatieType rows of Schema.sql, by Id.
    ''' </summary>
    Public Enum MutatieSoort
        OpbouwStandaard = 1
        OpbouwBovenwettelijk = 2
        OpbouwExtra = 3
        Opgenomen = 4
        OpbouwAdv = 5
        OpgenomenAdv = 6
    End Enum

    ''' <summary>
    ''' The leave rules that the screens and reports share.
    ''' </summary>
    Public Module Verlofberekening
        ''' <summary>
        ''' Omschrijving of the mutations that carry a balance into the next boekjaar.
        ''' </summary>
        Public Const SaldoVorigJaar As String = "Saldo vorig jaar"

        ''' <summary>
        ''' All rows of an entity, through the program's adapter.
        ''' </summary>
        Public Function Ophalen(Of TEntity As EntityBase2)(factory As IEntityFactory2) As List(Of TEntity)
            Dim collection As New EntityCollection(factory)
            Using adapter As New DataAccessAdapter()
                adapter.FetchEntityCollection(collection)
            End Using
            Return collection.Cast(Of TEntity)().ToList()
        End Function

        ''' <summary>
        ''' The licence holder: the administration the program runs for (AdministratieInstellingen.Bedrijfsnaam).
        ''' </summary>
        Public Function Licentiehouder() As String
            Return Ophalen(Of AdministratieInstellingenEntity)(New DAL.FactoryClasses.AdministratieInstellingenEntityFactory()).Select(Function(a) a.Bedrijfsnaam).FirstOrDefault()
        End Function

        ''' <summary>
        ''' The werknemer's hours on the weekday of the date.
        ''' </summary>
        Public Function UrenOpDag(werknemer As WerknemerEntity, datum As Date) As Decimal
            Return WeekUren(werknemer)((CInt(datum.DayOfWeek) + 6) Mod 7)
        End Function

        ''' <summary>
        ''' The werknemer's hours per working day: the mean of its weekday hours above zero (0 when it has none).
        ''' </summary>
        Public Function UrenPerDag(werknemer As WerknemerEntity) As Decimal
            Dim werkdagen = WeekUren(werknemer).Where(Function(uren) uren > 0).ToList()
            Return If(werkdagen.Count = 0, 0D, werkdagen.Average())
        End Function

        Private Function WeekUren(werknemer As WerknemerEntity) As Decimal()
            Return {werknemer.UrenMaandag, werknemer.UrenDinsdag, werknemer.UrenWoensdag, werknemer.UrenDonderdag,
                    werknemer.UrenVrijdag, werknemer.UrenZaterdag, werknemer.UrenZondag}
        End Function

        ''' <summary>
        ''' Hours as days of the werknemer's working day (0 when it has no working hours).
        ''' </summary>
        Public Function Dagen(uren As Decimal, werknemer As WerknemerEntity) As Decimal
            Dim perDag = UrenPerDag(werknemer)
            Return If(perDag = 0, 0D, uren / perDag)
        End Function

        Public Function InBoekjaar(mutatie As MutatieEntity, boekjaar As BoekjaarEntity) As Boolean
            Return mutatie.Datum.Date >= boekjaar.Begindatum.Date AndAlso mutatie.Datum.Date <= boekjaar.Einddatum.Date
        End Function

        ''' <summary>
        ''' Accrued minus taken hours of the mutations of ADV types (adv True) or of leave types (adv False).
        ''' </summary>
        Public Function Saldo(mutaties As IEnumerable(Of MutatieEntity), typen As IEnumerable(Of MutatieTypeEntity), adv As Boolean) As Decimal
            Return Aggregate mutatie In mutaties
                   Join type In typen On mutatie.MutatieTypeId Equals type.Id
                   Where type.Adv = adv
                   Into Sum(If(type.Opbouw, mutatie.Uren, -mutatie.Uren))
        End Function

        ''' <summary>
        ''' The hours that remain per vervaldatum (the mutation's, else the rule's for the boekjaar) of the accruals of
        ''' ADV types (adv True) or of leave types (adv False), less what was taken, the earliest vervaldatum first.
        ''' </summary>
        Public Function UrenPerVervaldatum(mutaties As IEnumerable(Of MutatieEntity), typen As IEnumerable(Of MutatieTypeEntity), adv As Boolean, boekjaar As BoekjaarEntity) As List(Of (Vervaldatum As Date?, Uren As Decimal))
            Dim opbouw = typen.Where(Function(t) t.Adv = adv).ToDictionary(Function(t) t.Id, Function(t) t.Opbouw)
            Dim eigen = mutaties.Where(Function(m) opbouw.ContainsKey(m.MutatieTypeId)).ToList()
            Dim afgeboekt = eigen.Where(Function(m) Not opbouw(m.MutatieTypeId)).Sum(Function(m) m.Uren)
            Dim resten As New List(Of (Vervaldatum As Date?, Uren As Decimal))
            For Each groep In eigen.Where(Function(m) opbouw(m.MutatieTypeId)).
                                    GroupBy(Function(m) If(m.Vervaldatum, Vervaldatum(CType(m.MutatieTypeId, MutatieSoort), boekjaar))).
                                    OrderBy(Function(g) If(g.Key, Date.MaxValue))
                Dim uren = groep.Sum(Function(m) m.Uren)
                Dim af = Math.Min(uren, afgeboekt)
                afgeboekt -= af
                resten.Add((groep.Key, uren - af))
            Next
            Return resten
        End Function

        ''' <summary>
        ''' When an accrual of the boekjaar lapses: the statutory standard accrual six months after the end of the
        ''' boekjaar, the other leave accruals five years after it; ADV and taken leave have none.
        ''' </summary>
        Public Function Vervaldatum(soort As MutatieSoort, boekjaar As BoekjaarEntity) As Date?
            Dim einde = boekjaar.Einddatum.Date.AddDays(1)
            Select Case soort
                Case MutatieSoort.OpbouwStandaard
                    Return einde.AddMonths(6)
                Case MutatieSoort.OpbouwBovenwettelijk, MutatieSoort.OpbouwExtra
                    Return einde.AddYears(5)
                Case Else
                    Return Nothing
            End Select
        End Function
    End Module
End Namespace
