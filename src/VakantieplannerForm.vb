Imports Verlofregistratie.Business
Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.EntityClasses
Imports Verlofregistratie.DAL.FactoryClasses

Partial Public Class VakantieplannerForm

    ''' <summary>
    ''' Only the boekjaar list is loaded here; the grid fills when the boekjaar editor's value
    ''' changes.
    ''' </summary>
    Private Sub VakantieplannerForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Using adapter As New DataAccessAdapter()
            adapter.FetchEntityCollection(BoekjaarEntityCollection)
        End Using
    End Sub

    ''' <summary>
    ''' Fills the planner: a row per active werknemer per day of the chosen boekjaar, with the leave taken that day in
    ''' hours or, for the unit Dagen, in the werknemer's working days.
    ''' </summary>
    Private Sub Vullen()
        Dim tabel = VakantieplannerDataSet1.Vakantieplanner
        tabel.Clear()
        ' A value that is not a BoekjaarEntity leaves the table empty, and the pivot is still
        ' refreshed.
        Dim boekjaar = TryCast(BoekjaarBarEditItem.EditValue, BoekjaarEntity)
        If boekjaar IsNot Nothing Then
            Dim vestigingen = Ophalen(Of VestigingEntity)(New VestigingEntityFactory())
            Dim afdelingen = Ophalen(Of AfdelingEntity)(New AfdelingEntityFactory())
            ' Dates only, so Contains below matches a feestdag whatever its time part.
            Dim feestdagen = Ophalen(Of FeestdagEntity)(New FeestdagEntityFactory()).Select(Function(f) f.Datum.Date).ToList()
            ' ToLookup by werknemer: an id with no mutations yields an empty group, so its days
            ' sum to 0.
            Dim opgenomen = Ophalen(Of MutatieEntity)(New MutatieEntityFactory()).
                Where(Function(m) m.MutatieTypeId = MutatieSoort.Opgenomen AndAlso InBoekjaar(m, boekjaar)).ToLookup(Function(m) m.WerknemerId)
            For Each werknemer In Ophalen(Of WerknemerEntity)(New WerknemerEntityFactory()).Where(Function(w) Not w.NietActief)
                Dim vestiging = vestigingen.FirstOrDefault(Function(v) v.Id = werknemer.VestigingId)
                Dim afdeling = afdelingen.FirstOrDefault(Function(a) a.Id = werknemer.AfdelingId)
                Dim datum = boekjaar.Begindatum.Date
                ' Every day from begin to end inclusive, weekends and feestdagen too; a 365-day
                ' boekjaar with 20 active werknemers gives 7300 rows.
                Do While datum <= boekjaar.Einddatum.Date
                    ' Several Opgenomen mutations on one day are added together.
                    Dim uren = opgenomen(werknemer.Id).Where(Function(m) m.Datum.Date = datum).Sum(Function(m) m.Uren)
                    Dim rij = tabel.NewVakantieplannerRow()
                    rij.ArgumentAsDate = datum
                    ' A missing vestiging or afdeling shows as an empty string.
                    rij.Vestiging = If(vestiging Is Nothing, "", vestiging.Naam)
                    rij.Afdeling = If(afdeling Is Nothing, "", afdeling.Naam)
                    rij.WerknemerCode = werknemer.Code
                    rij.WerknemerNaam = werknemer.VolledigeNaam
                    rij.IsWeekend = datum.DayOfWeek = DayOfWeek.Saturday OrElse datum.DayOfWeek = DayOfWeek.Sunday
                    rij.IsFeestdag = feestdagen.Contains(datum)
                    ' Equals compares the editor's object value with the string, so any other
                    ' unit, or none, keeps hours.
                    rij.Uren = If(Equals(EenheidBarEditItem.EditValue, "Dagen"), Dagen(uren, werknemer), uren)
                    tabel.AddVakantieplannerRow(rij)
                    datum = datum.AddDays(1)
                Loop
            Next
        End If
        ' Runs even with no boekjaar, so the pivot drops the previous data.
        PivotGridControl1.RefreshData()
    End Sub

    ''' <summary>
    ''' Changing either the boekjaar or the unit rebuilds all rows.
    ''' </summary>
    Private Sub BarEditItem_EditValueChanged(sender As Object, e As EventArgs) Handles BoekjaarBarEditItem.EditValueChanged, EenheidBarEditItem.EditValueChanged
        Vullen()
    End Sub

    Private Sub ReloadBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ReloadBarButtonItem.ItemClick
        Vullen()
    End Sub

    Private Sub PrintPreviewBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PrintPreviewBarButtonItem.ItemClick
        ' Preview and print go through PrintableComponentLink1, not through the pivot directly.
        PrintableComponentLink1.ShowPreview()
    End Sub

    Private Sub PrintBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles PrintBarButtonItem.ItemClick
        PrintableComponentLink1.Print()
    End Sub

    Private Sub ExcelBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ExcelBarButtonItem.ItemClick
        ' The default file name is the form caption; nothing is written when the dialog is
        ' cancelled.
        Using dialog As New SaveFileDialog With {.Filter = "Excel (tab-gescheiden tekst)|*.xls", .FileName = Text & ".xls"}
            If dialog.ShowDialog(Me) = DialogResult.OK Then PivotGridControl1.ExportToXls(dialog.FileName)
        End Using
    End Sub
End Class
