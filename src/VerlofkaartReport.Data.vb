Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.Parameters
Imports Verlofregistratie.Business
Imports Verlofregistratie.DAL.EntityClasses
Imports Verlofregistratie.DAL.FactoryClasses

Partial Public Class VerlofkaartReport
    ''' <summary>
    ''' The card of a werknemer (0 or Nothing: all) for a boekjaar, type "Verlof" or "Adv", without parameter editors:
    ''' show it with ShowPreview, print it with Print.
    ''' </summary>
    Public Shared Function Maken(boekjaarId As Object, werknemerId As Object, type As String) As VerlofkaartReport
        ' RequestParameters False skips the parameter panel; CInt turns Nothing into 0, so no
        ' werknemer means all, and boekjaar 0 matches no boekjaar.
        Dim report As New VerlofkaartReport With {.RequestParameters = False}
        report.BoekjaarId.Value = CInt(boekjaarId)
        report.WerknemerId.Value = CInt(werknemerId)
        report.Type.Value = type
        Return report
    End Function

    Private Sub VerlofkaartReport_ParametersRequestBeforeShow(sender As Object, e As ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
        ' New lookup editors on every request, stored in the fields and filled by
        ' ParameterEditors.
        m_vestigingLookupEdit = New LookUpEdit()
        m_afdelingLookupEdit = New LookUpEdit()
        ParameterEditors(e, m_vestigingLookupEdit, m_afdelingLookupEdit)
    End Sub

    ''' <summary>
    ''' Fills the data set: per werknemer of the parameters a card row with its totals in hours, a MonthView row per
    ''' month of the boekjaar with the hours taken per day, its other mutations and its balance per vervaldatum.
    ''' </summary>
    Private Sub VerlofkaartReport_DataSourceDemanded(sender As Object, e As EventArgs) Handles Me.DataSourceDemanded
        Dim ds = VerlofkaartReportDataSet1
        ' Cleared first so a repeated demand does not append to earlier rows.
        ds.Clear()
        LicentiehouderXrLabel.Text = Licentiehouder()
        Dim boekjaar = Ophalen(Of BoekjaarEntity)(New BoekjaarEntityFactory()).FirstOrDefault(Function(b) b.Id = CInt(BoekjaarId.Value))
        If boekjaar Is Nothing Then Return
        ' Case-insensitive; any other Type gives the leave card.
        Dim adv = String.Equals(CStr(Type.Value), "Adv", StringComparison.OrdinalIgnoreCase)
        ' Only types whose Adv flag matches, keyed by Id; the mutation filter below keeps only
        ' these types, so the lookup in the card loop cannot miss. Duplicate ids would make
        ' ToDictionary throw.
        Dim typen = Ophalen(Of MutatieTypeEntity)(New MutatieTypeEntityFactory()).Where(Function(t) t.Adv = adv).ToDictionary(Function(t) t.Id)
        ' Sorted by Datum, so Mutatie rows and the taken list are in date order.
        Dim mutaties = Ophalen(Of MutatieEntity)(New MutatieEntityFactory()).Where(Function(m) InBoekjaar(m, boekjaar) AndAlso typen.ContainsKey(m.MutatieTypeId)).OrderBy(Function(m) m.Datum).ToList()
        Dim maandnamen = Globalization.CultureInfo.GetCultureInfo("nl-NL").DateTimeFormat
        For Each werknemer In Werknemers(CInt(VestigingId.Value), CInt(AfdelingId.Value), CInt(WerknemerId.Value))
            Dim eigen = mutaties.Where(Function(m) m.WerknemerId = werknemer.Id).ToList()
            Dim kaart = ds.Kaart.NewKaartRow()
            kaart("WerknemerId") = werknemer.Id
            kaart("Code") = werknemer.Code
            kaart("Naam") = werknemer.VolledigeNaam
            kaart("Boekjaar") = boekjaar.Omschrijving
            kaart("Soort") = If(adv, "ADV-kaart", "Verlofkaart")
            kaart("UrenPerDag") = UrenPerDag(werknemer)
            kaart("Saldo") = Saldo(eigen, typen.Values, adv)
            Dim opgenomen As New List(Of MutatieEntity)
            For Each mutatie In eigen
                Dim mutatieType = typen(mutatie.MutatieTypeId)
                ' The carried balance counts in EindsaldoVorigJaar whatever its type, the rest by
                ' Kolom; accrual types and taken hours add, others subtract, so 8 hours of a
                ' non-accrual type in Overig adds -8.
                Dim totaal = If(mutatie.Omschrijving = SaldoVorigJaar, "EindsaldoVorigJaar", Kolom(CType(mutatieType.Id, MutatieSoort)))
                kaart(totaal) += If(mutatieType.Opbouw OrElse totaal = "Opgenomen", mutatie.Uren, -mutatie.Uren)
                ' Taken hours go only to the month grid; every other mutation, the carried balance
                ' too, becomes a Mutatie row.
                If totaal = "Opgenomen" Then
                    opgenomen.Add(mutatie)
                Else
                    ds.Mutatie.Rows.Add(werknemer.Id, mutatie.Datum, mutatieType.Naam, mutatie.Omschrijving, mutatie.Uren, Dagen(mutatie.Uren, werknemer))
                End If
            Next
            ds.Kaart.AddKaartRow(kaart)

            ' Starts at the first of the begin month and stops after the month holding Einddatum,
            ' so a year beginning on the 1st gives 12 rows.
            Dim maand = New Date(boekjaar.Begindatum.Year, boekjaar.Begindatum.Month, 1)
            While maand <= boekjaar.Einddatum
                Dim volgende = maand.AddMonths(1)
                Dim rij = ds.MonthView.NewMonthViewRow()
                rij("WerknemerId") = werknemer.Id
                rij("Year") = maand.Year
                rij("Month") = maand.Month
                rij("MonthName1") = maandnamen.GetMonthName(maand.Month)
                rij("MonthName2") = maandnamen.GetAbbreviatedMonthName(maand.Month)
                ' Every day column starts at 0, so days without leave, and days a month lacks,
                ' show 0, and the sum below has a number to add to.
                For dag = 1 To 31
                    rij(CStr(dag)) = 0D
                Next
                ' volgende is exclusive, so a mutation on the first of the next month falls in
                ' that month.
                Dim inMaand = opgenomen.Where(Function(m) m.Datum >= maand AndAlso m.Datum < volgende).ToList()
                For Each mutatie In inMaand
                    rij(CStr(mutatie.Datum.Day)) += mutatie.Uren
                Next
                rij("TotaalMaand") = inMaand.Sum(Function(m) m.Uren)
                ' Running balance: every mutation of the werknemer dated before the next month.
                Dim saldoUren = Saldo(eigen.Where(Function(m) m.Datum < volgende), typen.Values, adv)
                rij("SaldoUren") = saldoUren
                rij("SaldoDagen") = Dagen(saldoUren, werknemer)
                ds.MonthView.AddMonthViewRow(rij)
                maand = volgende
            End While

            For Each rest In UrenPerVervaldatum(eigen, typen.Values, adv, boekjaar)
                ' DBNull.Value marks a rest without vervaldatum; CObj gives both If branches the
                ' type Object.
                ds.Vervaldatum.Rows.Add(werknemer.Id, If(rest.Vervaldatum, CObj(DBNull.Value)), rest.Uren, Dagen(rest.Uren, werknemer))
            Next
        Next
    End Sub

    ''' <summary>The card's total a mutation type counts in: accrual, extra accrual, taken or other.</summary>
    Private Shared Function Kolom(soort As MutatieSoort) As String
        ' ADV accrual and ADV taken map to the same totals as leave, so one card layout serves
        ' both types; any other soort counts as Overig.
        Select Case soort
            Case MutatieSoort.OpbouwStandaard, MutatieSoort.OpbouwBovenwettelijk, MutatieSoort.OpbouwAdv
                Return "Opbouw"
            Case MutatieSoort.OpbouwExtra
                Return "OpbouwExtra"
            Case MutatieSoort.Opgenomen, MutatieSoort.OpgenomenAdv
                Return "Opgenomen"
            Case Else
                Return "Overig"
        End Select
    End Function

    ''' <summary>The werknemers of a vestiging, afdeling and werknemer (0: all); inactive ones only when chosen.</summary>
    Friend Shared Function Werknemers(vestigingId As Integer, afdelingId As Integer, werknemerId As Integer) As List(Of WerknemerEntity)
        ' 0 means all; a werknemer with no vestiging or afdeling matches only 0 there. Inactive
        ' ones appear only when asked for by id: (3, 0, 0) gives the active werknemers of
        ' vestiging 3, (0, 0, 17) gives werknemer 17 even when NietActief.
        Return Ophalen(Of WerknemerEntity)(New WerknemerEntityFactory()).Where(
            Function(w) (vestigingId = 0 OrElse If(w.VestigingId, 0) = vestigingId) AndAlso (afdelingId = 0 OrElse If(w.AfdelingId, 0) = afdelingId) AndAlso
                        (werknemerId = 0 OrElse w.Id = werknemerId) AndAlso (Not w.NietActief OrElse w.Id = werknemerId)).ToList()
    End Function

    ''' <summary>
    ''' The editors of a report's parameters BoekjaarId (empty: the boekjaar begun last), VestigingId and AfdelingId
    ''' (with 0 for all).
    ''' </summary>
    Friend Shared Sub ParameterEditors(e As ParametersRequestEventArgs, vestiging As LookUpEdit, afdeling As LookUpEdit)
        ' Sorted by Begindatum, so the list is chronological and LastOrDefault below finds the
        ' latest one begun.
        Dim boekjaren = Ophalen(Of BoekjaarEntity)(New BoekjaarEntityFactory()).OrderBy(Function(b) b.Begindatum).ToList()
        For Each info In e.ParametersInformation
            Select Case info.Parameter.Name
                Case "BoekjaarId"
                    ' 0, which an unset value also converts to, becomes the latest boekjaar begun
                    ' by today; with none, it stays 0.
                    If CInt(info.Parameter.Value) = 0 Then info.Parameter.Value = boekjaren.Where(Function(b) b.Begindatum <= Date.Today).Select(Function(b) b.Id).LastOrDefault()
                    ' A fresh editor with no 'all' entry, since a boekjaar must be chosen.
                    info.Editor = Keuzelijst(New LookUpEdit(), Nothing, boekjaren.Select(Function(b) New KeyValuePair(Of Integer, String)(b.Id, b.Omschrijving)))
                Case "VestigingId"
                    ' The 'all' entry has key 0, the value Werknemers reads as no filter.
                    info.Editor = Keuzelijst(vestiging, "Alle vestigingen", Ophalen(Of VestigingEntity)(New VestigingEntityFactory()).Select(Function(v) New KeyValuePair(Of Integer, String)(v.Id, v.Naam)))
                Case "AfdelingId"
                    info.Editor = Keuzelijst(afdeling, "Alle afdelingen", Ophalen(Of AfdelingEntity)(New AfdelingEntityFactory()).Select(Function(a) New KeyValuePair(Of Integer, String)(a.Id, a.Naam)))
            End Select
        Next
    End Sub

    Private Shared Function Keuzelijst(editor As LookUpEdit, alle As String, keuzes As IEnumerable(Of KeyValuePair(Of Integer, String))) As LookUpEdit
        ' Puts the 'all' entry first with key 0.
        If alle IsNot Nothing Then keuzes = {New KeyValuePair(Of Integer, String)(0, alle)}.Concat(keuzes)
        ' KeyValuePair's Value is shown and its Key stored as the parameter value.
        editor.Properties.DisplayMember = "Value"
        editor.Properties.ValueMember = "Key"
        ' ToList runs the query once, so the editor does not re-run it on each enumeration.
        editor.Properties.DataSource = keuzes.ToList()
        Return editor
    End Function
End Class
