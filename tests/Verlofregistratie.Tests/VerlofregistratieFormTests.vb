Imports Verlofregistratie.Business
Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.EntityClasses
Imports Verlofregistratie.DAL.FactoryClasses
Imports Verlofregistratie.VerlofregistratieBackend.MyDatasets

Public Class VerlofregistratieFormTests
    ''' <summary>
    ''' Saves the entity through a fresh DataAccessAdapter and returns the same instance, so callers
    ''' can create, save and then read properties such as Id in one expression.
    ''' </summary>
    Private Shared Function Opslaan(Of T As SD.LLBLGen.Pro.ORMSupportClasses.EntityBase2)(entity As T) As T
        Using adapter As New DataAccessAdapter()
            adapter.SaveEntity(entity)
        End Using
        Return entity
    End Function

    ''' <summary>
    ''' Builds and saves one mutation for a werknemer; leaving out vervaldatum stores the mutation
    ''' with Vervaldatum as Nothing.
    ''' </summary>
    Private Shared Function Mutatie(werknemer As Integer, soort As MutatieSoort, datum As Date, uren As Decimal, Optional vervaldatum As Date? = Nothing) As MutatieEntity
        Return Opslaan(New MutatieEntity With {.WerknemerId = werknemer, .MutatieTypeId = soort, .Datum = datum, .Uren = uren, .Vervaldatum = vervaldatum})
    End Function

    ''' <summary>
    ''' Reads the saldo label by its control name inside LayoutControl1, so the expected text breaks
    ''' if that label is renamed or moved out of the layout.
    ''' </summary>
    Private Shared Function Saldotekst(form As VerlofregistratieForm) As String
        Return form.LayoutControl1.Controls("UrenDagenLabelControl3").Text
    End Function

    ''' <summary>
    ''' Single throws when no Totals row, or more than one, has the given Soort, so each call also
    ''' checks that the row exists exactly once.
    ''' </summary>
    Private Shared Function Totaal(form As VerlofregistratieForm, soort As String) As TotalsDataset.TotalsRow
        Return CType(form.OverzichtGridControl.DataSource, TotalsDataset).Totals.Single(Function(r) r.Soort = soort)
    End Function

    ''' <summary>Types text into a grid cell's editor, as a user does.</summary>
    Private Shared Sub Typen(cell As DataGridViewCell, tekst As String)
        ' Making the cell current and calling BeginEdit(True) creates EditingControl; EndEdit then
        ' commits the text to the bound item, which is what makes the form save the row.
        Dim grid = cell.DataGridView
        grid.CurrentCell = cell
        grid.BeginEdit(True)
        grid.EditingControl.Text = tekst
        grid.EndEdit()
    End Sub

    ''' <summary>The Boekjaar box on a form's bar.</summary>
    Friend Shared Function Boekjaarbox(control As Control) As DevExpress.XtraEditors.LookUpEdit
        ' Searches the control tree depth first and matches a LookUpEdit whose DisplayMember is
        ' "Omschrijving"; it returns Nothing when no control matches.
        Dim box = TryCast(control, DevExpress.XtraEditors.LookUpEdit)
        If box IsNot Nothing AndAlso box.Properties.DisplayMember = "Omschrijving" Then Return box
        ' Select is lazy, so FirstOrDefault stops descending once the first matching child subtree
        ' yields a box.
        Return control.Controls.Cast(Of Control)().Select(AddressOf Boekjaarbox).FirstOrDefault(Function(b) b IsNot Nothing)
    End Function

    ''' <summary>A leave day entered for W002 on the sample database is saved, changed, shown and deleted.</summary>
    <Fact>
    Public Sub MutatieToevoegenWijzigenEnVerwijderen()
        ' Loads the sample database; the expected totals, saldo and row counts below depend on its
        ' contents.
        TestDatabase.Voorbeeld()
        ' Finds the first Wednesday in February of the current year; the first date typed is two
        ' days earlier, a Monday.
        Dim woensdag = New Date(Date.Today.Year, 2, 1)
        Do While woensdag.DayOfWeek <> DayOfWeek.Wednesday
            woensdag = woensdag.AddDays(1)
        Loop
        Dim id As Integer
        Using main As New MainForm()
            Dim form = MainFormTests.Openen(Of VerlofregistratieForm)(main, main.RegistratieNavBarItem)
            form.FindWerknemerBarEditItem.EditValue = 2
            Dim grid = form.MutatiesGridControl
            form.MutatiesGridView.AddNewRow()
            Dim row = grid.Rows(grid.Rows.Count - 1)
            Typen(row.Cells("colDatum"), woensdag.AddDays(-2).ToString("dd-MM-yyyy"))
            Dim nieuw = CType(row.DataBoundItem, MutatieEntity)
            ' Typing only a date is enough for the form to fill in the werknemer and hours and
            ' save the row, so the entity is no longer new and has an Id.
            Assert.False(nieuw.IsNew)
            Assert.Equal(2, nieuw.WerknemerId)
            Assert.Equal(8D, nieuw.Uren)
            id = nieuw.Id
            ' The hours are set directly and the date is then typed again, to check that changing
            ' the date keeps the 5 hours rather than filling in the default again.
            row.Cells("colUren").Value = 5D
            Typen(row.Cells("colDatum"), woensdag.ToString("dd-MM-yyyy"))
            Assert.Equal(5D, nieuw.Uren)
            Assert.Equal(21D, Totaal(form, "Opgenomen verlof").Afgeboekt)
            Assert.StartsWith("Saldo verlof: 139 uur", Saldotekst(form))
            grid.CurrentCell = row.Cells("colMutatieTypeId")
            grid.BeginEdit(True)
            ' Index 5 of the type combo box is expected to be OpgenomenAdv; moving the hours to
            ' ADV shifts them out of the verlof totals.
            CType(grid.EditingControl, ComboBox).SelectedIndex = 5
            grid.EndEdit()
            Assert.Equal(CInt(MutatieSoort.OpgenomenAdv), nieuw.MutatieTypeId)
            Assert.Equal(13D, Totaal(form, "Opgenomen ADV").Afgeboekt)
        End Using
        ' Read back from the database after the form is disposed, so the asserts check what was
        ' saved, not the in-memory entity.
        Dim opgeslagen = Ophalen(Of MutatieEntity)(New MutatieEntityFactory()).Single(Function(m) m.Id = id)
        Assert.Equal({2, CInt(MutatieSoort.OpgenomenAdv)}, {opgeslagen.WerknemerId, opgeslagen.MutatieTypeId})
        Assert.Equal(woensdag, opgeslagen.Datum)
        Assert.Equal(5D, opgeslagen.Uren)

        Using main As New MainForm()
            Dim form = MainFormTests.Openen(Of VerlofregistratieForm)(main, main.RegistratieNavBarItem)
            form.FindWerknemerBarEditItem.EditValue = 2
            Dim grid = form.MutatiesGridControl
            ' The row is found by Id, not by position, because the grid's row order is not fixed
            ' by this test.
            Dim row = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CType(r.DataBoundItem, MutatieEntity).Id = id)
            grid.CurrentCell = row.Cells("colDatum")
            ' Clicking the delete button item acts on the current row, which is why CurrentCell is
            ' set first.
            CType(form.DeleteRowGridColumn.ColumnEdit, DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit).PerformClick(Nothing)
            Assert.Equal(7, grid.Rows.Count)
            Assert.Equal(8D, Totaal(form, "Opgenomen ADV").Afgeboekt)
        End Using
        ' Confirms the deletion reached the database and not only the grid.
        Assert.DoesNotContain(Ophalen(Of MutatieEntity)(New MutatieEntityFactory()), Function(m) m.Id = id)
    End Sub

    ''' <summary>The latest boekjaar comes first; only the werknemer's mutations in the chosen boekjaar count.</summary>
    <Fact>
    Public Sub OverzichtEnSaldoVanDeGekozenWerknemerEnHetGekozenBoekjaar()
        ' Starts from an empty database, so every expected number follows from the rows saved
        ' below.
        TestDatabase.Leeg()
        Dim oud = Opslaan(New BoekjaarEntity With {.Omschrijving = "2023", .Begindatum = #1/1/2023#, .Einddatum = #12/31/2023#})
        Dim nieuw = Opslaan(New BoekjaarEntity With {.Omschrijving = "2024", .Begindatum = #1/1/2024#, .Einddatum = #12/31/2024#})
        Dim werknemer = Opslaan(New WerknemerEntity With {.Code = "A", .Achternaam = "Aal", .UrenMaandag = 8, .UrenDinsdag = 8, .UrenWoensdag = 4, .UrenDonderdag = 8, .UrenVrijdag = 6})
        Dim ander = Opslaan(New WerknemerEntity With {.Code = "B", .Achternaam = "Bos", .UrenMaandag = 8})
        ' Standaard opbouw sums to 100 + 20 = 120, and the expected Vervaldatum is the earlier of
        ' the two dates, 1-3-2025.
        Mutatie(werknemer.Id, MutatieSoort.OpbouwStandaard, #1/1/2024#, 100, #7/1/2025#)
        Mutatie(werknemer.Id, MutatieSoort.OpbouwStandaard, #1/1/2024#, 20, #3/1/2025#)
        Mutatie(werknemer.Id, MutatieSoort.OpbouwBovenwettelijk, #1/1/2024#, 16)
        Mutatie(werknemer.Id, MutatieSoort.Opgenomen, #12/31/2024#, 8)
        ' Opgenomen in 2024 is 8 + 6.8 = 14.8; the 29-12-2023 mutation belongs to boekjaar 2023
        ' and the other werknemer's mutation is not shown.
        Mutatie(werknemer.Id, MutatieSoort.Opgenomen, #3/4/2024#, 6.8D)
        Mutatie(werknemer.Id, MutatieSoort.OpbouwAdv, #1/1/2024#, 34)
        Mutatie(werknemer.Id, MutatieSoort.Opgenomen, #12/29/2023#, 8)
        Mutatie(ander.Id, MutatieSoort.Opgenomen, #3/5/2024#, 8)
        Using form As New VerlofregistratieForm()
            form.Show()
            ' With two boekjaren, the latest, 2024, is selected when the form opens.
            Assert.Equal(nieuw.Id, form.BoekjaarBarEditItem.EditValue)
            Dim box = Boekjaarbox(form)
            Assert.Equal("2024", box.Text)
            form.FindWerknemerBarEditItem.EditValue = werknemer.Id
            ' Six of the werknemer's seven mutations fall inside 2024.
            Assert.Equal(6, form.MutatiesGridControl.Rows.Count)
            Assert.Equal("8", form.UrenMaandagTextEdit.Text)
            Assert.Equal("6", form.UrenVrijdagTextEdit.Text)
            Dim totals = CType(form.OverzichtGridControl.DataSource, TotalsDataset).Totals
            Assert.Equal({"Opbouw verlof standaard (wettelijk)", "Opbouw verlof bovenwettelijk", "Opgenomen verlof", "Opbouw ADV"}, totals.Select(Function(r) r.Soort))
            Dim standaard = Totaal(form, "Opbouw verlof standaard (wettelijk)")
            Assert.Equal({120D, 0D}, {standaard.Opgebouwd, standaard.Afgeboekt})
            Assert.Equal(#3/1/2025#, standaard.Vervaldatum)
            Assert.True(Totaal(form, "Opbouw verlof bovenwettelijk").IsNull("Vervaldatum"))
            Dim opgenomen = Totaal(form, "Opgenomen verlof")
            Assert.Equal({0D, 14.8D}, {opgenomen.Opgebouwd, opgenomen.Afgeboekt})
            Assert.True(Totaal(form, "Opbouw ADV").SoortAdv)
            ' Saldo verlof is 120 + 16 − 14.8 = 121.2 hours, with ADV kept apart; days divide by
            ' the average working day (8+8+4+8+6)/5 = 6.8, so ADV is 34 / 6.8 = 5 days.
            Assert.Equal(String.Format("Saldo verlof: {0:0.##} uur = {1:0.##} dagen" & vbCrLf & "Saldo ADV: {2:0.##} uur = {3:0.##} dagen", 121.2D, 121.2D / 6.8D, 34D, 5D), Saldotekst(form))

            ' Choosing 2023 in the box reloads the grid and saldo: only the 8-hour withdrawal lies
            ' in 2023, so the saldo is −8.
            box.SelectedIndex = box.FindStringExact("2023")
            Assert.Equal("2023", box.Text)
            Assert.Equal(1, form.MutatiesGridControl.Rows.Count)
            Assert.StartsWith("Saldo verlof: -8 uur", Saldotekst(form))
        End Using
    End Sub

    ''' <summary>
    ''' Recalculating expiry dates for the boekjaar's opbouw: standaard gets 1-7-2025,
    ''' bovenwettelijk and extra get 1-1-2030, and the dates on ADV and opgenomen are cleared; the
    ''' mutation dated in 2023 and the SaldoVorigJaar mutation are left unchanged.
    ''' </summary>
    <Fact>
    Public Sub VervaldataHerrekenenVoorDeOpbouwVanHetBoekjaar()
        TestDatabase.Leeg()
        Opslaan(New BoekjaarEntity With {.Omschrijving = "2024", .Begindatum = #1/1/2024#, .Einddatum = #12/31/2024#})
        Dim werknemer = Opslaan(New WerknemerEntity With {.Code = "A", .Achternaam = "Aal", .UrenMaandag = 8})
        Dim standaard = Mutatie(werknemer.Id, MutatieSoort.OpbouwStandaard, #1/1/2024#, 160)
        Dim bovenwettelijk = Mutatie(werknemer.Id, MutatieSoort.OpbouwBovenwettelijk, #1/1/2024#, 16, #1/1/2025#)
        Dim extra = Mutatie(werknemer.Id, MutatieSoort.OpbouwExtra, #1/1/2024#, 8)
        Dim adv = Mutatie(werknemer.Id, MutatieSoort.OpbouwAdv, #1/1/2024#, 40, #1/1/2025#)
        Dim opgenomen = Mutatie(werknemer.Id, MutatieSoort.Opgenomen, #3/4/2024#, 8, #1/1/2025#)
        Dim vorigJaar = Mutatie(werknemer.Id, MutatieSoort.OpbouwStandaard, #12/31/2023#, 160, #7/1/2024#)
        ' Saved with Opslaan directly because Mutatie takes no Omschrijving; with SaldoVorigJaar
        ' as its description, this row must keep no expiry date.
        Dim overgenomen = Opslaan(New MutatieEntity With {.WerknemerId = werknemer.Id, .MutatieTypeId = MutatieSoort.OpbouwStandaard, .Datum = #1/1/2024#, .Uren = 24, .Omschrijving = SaldoVorigJaar})
        Using form As New VerlofregistratieForm()
            form.Show()
            form.FindWerknemerBarEditItem.EditValue = werknemer.Id
            form.VervaldataHerrekenSimpleButton.PerformClick()
            ' The totals grid already shows the recalculated date before the form closes.
            Assert.Equal(#7/1/2025#, Totaal(form, "Opbouw verlof standaard (wettelijk)").Vervaldatum)
        End Using
        ' Vervaldatum is nullable, so the dictionary keeps Nothing for mutations without a date
        ' and the asserts can use Assert.Null on them.
        Dim vervaldata = Ophalen(Of MutatieEntity)(New MutatieEntityFactory()).ToDictionary(Function(m) m.Id, Function(m) m.Vervaldatum)
        Assert.Equal(#7/1/2025#, vervaldata(standaard.Id).Value)
        Assert.Equal(#1/1/2030#, vervaldata(bovenwettelijk.Id).Value)
        Assert.Equal(#1/1/2030#, vervaldata(extra.Id).Value)
        Assert.Null(vervaldata(adv.Id))
        Assert.Null(vervaldata(opgenomen.Id))
        Assert.Equal(#7/1/2024#, vervaldata(vorigJaar.Id).Value)
        Assert.Null(vervaldata(overgenomen.Id))
    End Sub
End Class
