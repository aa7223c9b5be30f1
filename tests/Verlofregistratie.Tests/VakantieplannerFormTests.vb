Imports Verlofregistratie.Business
Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.EntityClasses

Public Class VakantieplannerFormTests
    ''' <summary>
    ''' The dates are worked out for each test instance from today's year, so the leave always falls
    ''' inside the current boekjaar.
    ''' </summary>
    Private ReadOnly Jaar As Integer = Date.Today.Year
    Private ReadOnly Werkdag As Date = EersteOpOfNa(New Date(Jaar, 9, 9), DayOfWeek.Wednesday)
    Private ReadOnly Zaterdag As Date = EersteOpOfNa(New Date(Jaar, 6, 10), DayOfWeek.Saturday)
    Private ReadOnly Kerstdag As New Date(Jaar, 12, 25)

    Private Shared Function EersteOpOfNa(datum As Date, dag As DayOfWeek) As Date
        ' Adding 7 keeps the difference from going negative before the Mod, for example a
        ' Wednesday (3) looked for from a Friday (5) gives (3 − 5 + 7) Mod 7 = 5 days later.
        Return datum.AddDays((dag - datum.DayOfWeek + 7) Mod 7)
    End Function

    ''' <summary>The sample database with W001's leave on a weekday (and ADV), a Saturday and Christmas, and W004's (inactive) leave.</summary>
    Private Sub VoorbeeldMetVerlof()
        TestDatabase.Voorbeeld()
        Opnemen(1, MutatieSoort.Opgenomen, Werkdag, 8)
        ' W001's ADV on the same weekday must not add to the 8 h leave shown in the planner.
        Opnemen(1, MutatieSoort.OpgenomenAdv, Werkdag, 8)
        Opnemen(1, MutatieSoort.Opgenomen, Zaterdag, 4)
        Opnemen(1, MutatieSoort.Opgenomen, Kerstdag, 8)
        ' W004 is inactive, so this leave must not reach the planner.
        Opnemen(4, MutatieSoort.Opgenomen, Werkdag, 8)
    End Sub

    Private Shared Sub Opnemen(werknemerId As Integer, soort As MutatieSoort, datum As Date, uren As Decimal)
        Using adapter As New DataAccessAdapter()
            adapter.SaveEntity(New MutatieEntity With {.WerknemerId = werknemerId, .MutatieTypeId = soort, .Datum = datum, .Uren = uren, .Omschrijving = "Test"})
        End Using
    End Sub

    ''' <summary>Opens the planner through MainForm's item, as the program does, and chooses the first boekjaar.</summary>
    Private Shared Function Planner(main As MainForm) As VakantieplannerForm
        Dim form = MainFormTests.Openen(Of VakantieplannerForm)(main, main.RapportageVakantieplannerNavBarItem)
        ' Setting EditValue to the first entity of BoekjaarEntityCollection is what fills the
        ' planner.
        form.BoekjaarBarEditItem.EditValue = form.BoekjaarEntityCollection(0)
        Return form
    End Function

    Private Shared Function Rij(form As VakantieplannerForm, code As String, datum As Date) As VakantieplannerDataSet.VakantieplannerRow
        ' Single fails if the werknemer's day is missing or appears more than once.
        Return form.VakantieplannerDataSet1.Vakantieplanner.Single(Function(r) r.WerknemerCode = code AndAlso r.ArgumentAsDate = datum)
    End Function

    ''' <summary>The planner's cell of a werknemer's day.</summary>
    Private Shared Function Cel(form As VakantieplannerForm, code As String, datum As Date) As DataGridViewCell
        Dim grid = form.PivotGridControl1
        ' The day column is found by its "dd-MM" header, and the row by the value of its werknemer
        ' code cell.
        Dim kolom = grid.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.HeaderText = datum.ToString("dd-MM"))
        Return grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("fieldWerknemerCode").Value) = code).Cells(kolom.Index)
    End Function

    <Fact>
    Public Sub ChoosingTheBoekjaarFillsARowPerActiveWerknemerPerDayWithTheLeaveTaken()
        VoorbeeldMetVerlof()
        Using adapter As New DataAccessAdapter()
            ' A second boekjaar for next year lets the box later switch to index 1.
            adapter.SaveEntity(New BoekjaarEntity With {.Omschrijving = CStr(Jaar + 1), .Begindatum = New Date(Jaar + 1, 1, 1), .Einddatum = New Date(Jaar + 1, 12, 31)})
        End Using
        Using main As New MainForm()
            Dim form = Planner(main)
            Dim box = VerlofregistratieFormTests.Boekjaarbox(form)
            Assert.StartsWith(CStr(Jaar), box.Text)
            Dim dagen = If(Date.IsLeapYear(Jaar), 366, 365)
            ' There is one row for each active werknemer and each day, so 3 × 365 or 3 × 366 in a
            ' leap year.
            Assert.Equal(3 * dagen, form.VakantieplannerDataSet1.Vakantieplanner.Count)
            Assert.DoesNotContain(form.VakantieplannerDataSet1.Vakantieplanner, Function(r) r.WerknemerCode = "W004")
            Dim week = Rij(form, "W001", Werkdag), weekend = Rij(form, "W001", Zaterdag), feest = Rij(form, "W001", Kerstdag)
            Assert.Equal({"Amsterdam", "Administratie", "Jan Jansen"}, {week.Vestiging, week.Afdeling, week.WerknemerNaam})
            ' The weekday shows 8 h, not 16, so the ADV taken that day is not counted as leave.
            Assert.Equal({8D, 4D, 8D}, {week.Uren, weekend.Uren, feest.Uren})
            Assert.Equal({False, True}, {week.IsWeekend, weekend.IsWeekend})
            Assert.Equal({False, True}, {week.IsFeestdag, feest.IsFeestdag})
            Assert.Equal(0D, Rij(form, "W003", Werkdag).Uren)
            Dim verlof = Cel(form, "W001", Werkdag).InheritedStyle, geen = Cel(form, "W003", Werkdag).InheritedStyle
            ' Cells with leave are red on red, and cells without leave white on white, so only the
            ' colour shows.
            Assert.Equal({Drawing.Color.Red, Drawing.Color.Red, Drawing.Color.White, Drawing.Color.White}, {verlof.BackColor, verlof.ForeColor, geen.BackColor, geen.ForeColor})
            box.SelectedIndex = 1
            Assert.StartsWith(CStr(Jaar + 1), box.Text)
            Assert.Equal(3 * If(Date.IsLeapYear(Jaar + 1), 366, 365), form.VakantieplannerDataSet1.Vakantieplanner.Count)
        End Using
    End Sub

    <Fact>
    Public Sub TheUnitDaysShowsTheLeaveInTheWerknemersWorkingDays()
        VoorbeeldMetVerlof()
        Using main As New MainForm()
            Dim form = Planner(main)
            form.EenheidBarEditItem.EditValue = "Dagen"
            ' In Dagen the 8 h on the weekday becomes 1 and the 4 h on Saturday becomes 0.5;
            ' switching back to Uren shows hours again.
            Assert.Equal({1D, 0.5D}, {Rij(form, "W001", Werkdag).Uren, Rij(form, "W001", Zaterdag).Uren})
            form.EenheidBarEditItem.EditValue = "Uren"
            Assert.Equal(8D, Rij(form, "W001", Werkdag).Uren)
        End Using
    End Sub

    <Fact>
    Public Sub ReloadShowsLeaveAddedSinceAndNoBoekjaarEmptiesThePlanner()
        VoorbeeldMetVerlof()
        Using main As New MainForm()
            Dim form = Planner(main)
            ' This leave is saved after the planner has loaded, so it can only show after Reload.
            Opnemen(2, MutatieSoort.Opgenomen, Werkdag.AddDays(1), 6)
            form.ReloadBarButtonItem.PerformClick()
            Assert.Equal(6D, Rij(form, "W002", Werkdag.AddDays(1)).Uren)
            ' Clearing the boekjaar empties both the dataset and the grid.
            form.BoekjaarBarEditItem.EditValue = Nothing
            Assert.Equal(0, form.VakantieplannerDataSet1.Vakantieplanner.Count)
            Assert.Equal(0, form.PivotGridControl1.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub PrintShowsThePlannersFigures()
        VoorbeeldMetVerlof()
        ' The forms open before the test are kept, so at the end only windows opened by this test
        ' are closed.
        Dim open = Application.OpenForms.Cast(Of Form)().ToList()
        Using main As New MainForm()
            Dim form = Planner(main)
            form.PrintPreviewBarButtonItem.PerformClick()
            Dim preview = Application.OpenForms.OfType(Of DevExpress.XtraPrinting.PrintPreviewWindow)().Single()
            Assert.Contains("Verlofoverzicht werknemer", preview.PagesText)
            Assert.Contains(DevExpress.XtraPrinting.PrintableComponentLink.GridText(form.PivotGridControl1), preview.PagesText)
            form.PrintBarButtonItem.PerformClick()
            ' Files with this name prefix may already be in the folder, so the newest by
            ' LastWriteTime is taken as this print.
            Dim afdruk = New IO.DirectoryInfo(IO.Path.Combine(IO.Path.GetTempPath(), "Verlofregistratie")).GetFiles("Verlofoverzicht werknemer *").OrderBy(Function(f) f.LastWriteTime).Last()
            ' The printed file must hold exactly the text of the first page of PrintingSystem1.
            Assert.Equal(form.PrintingSystem1.Pages(0), IO.File.ReadAllText(afdruk.FullName))
            For Each venster In Application.OpenForms.Cast(Of Form)().Except(open).Where(Function(f) f IsNot form AndAlso f IsNot main).ToList()
                venster.Close()
            Next
        End Using
    End Sub
End Class
