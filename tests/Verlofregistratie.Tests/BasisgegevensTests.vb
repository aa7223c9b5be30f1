Imports DevExpress.XtraEditors
Imports Verlofregistratie.Business
Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.EntityClasses
Imports Verlofregistratie.DAL.FactoryClasses

''' <summary>
''' Drives the forms as a user would, by setting editor values and clicking bar items, and then
''' reads the stored rows back to check what reached the database.
''' </summary>
Public Class BasisgegevensTests
    Private Shared Function Werknemers() As List(Of WerknemerEntity)
        ' Reads the employees again on each call, so it sees what the forms saved, not the forms'
        ' in-memory entities.
        Return Ophalen(Of WerknemerEntity)(New WerknemerEntityFactory())
    End Function

    <Fact>
    Public Sub WerknemerIsMadeSavedFoundAgainAndDeleted()
        ' The assertions in these tests expect this sample data: employees W001 to W004, where
        ' W002 has surname Vries, W004 is dropped by the active filter, and two branches and two
        ' departments.
        TestDatabase.Voorbeeld()
        Using main As New MainForm()
            Dim form = MainFormTests.Openen(Of WerknemerForm)(main, main.WerknemersNavBarItem)
            form.NewBarButtonItem.PerformClick()
            form.CodeTextEdit.Text = "W010"
            form.AchternaamTextEdit.Text = "Smit"
            form.MemoEdit1.Text = "Nieuw"
            form.DatumInDienstDateEdit.Text = "15-04-2024"
            form.VestigingLookUpEdit.EditValue = 2
            form.AfdelingLookUpEdit.EditValue = 1
            ' The check box caption is "Niet actief", so checking it must store NietActief as
            ' True, as asserted after saving.
            Assert.Equal("Niet actief", form.CheckEdit1.Text)
            form.CheckEdit1.Checked = True
            form.SaveBarButtonItem.PerformClick()
            Assert.False(form.InEditMode)
        End Using
        Dim opgeslagen = Werknemers().Single(Function(w) w.Code = "W010")
        ' The lookup edits store the ids 2 and 1, compared as text alongside the surname and memo.
        Assert.Equal({"Smit", "Nieuw", "2", "1"}, {opgeslagen.Achternaam, opgeslagen.Memo, CStr(opgeslagen.VestigingId), CStr(opgeslagen.AfdelingId)})
        Assert.Equal(#4/15/2024#, opgeslagen.DatumInDienst.GetValueOrDefault())
        Assert.True(opgeslagen.NietActief)
        Using main As New MainForm()
            Dim form = MainFormTests.Openen(Of WerknemerForm)(main, main.WerknemersNavBarItem)
            ' The search text is lower case while the stored surname is "Smit", so exactly one
            ' match shows that the search ignores case.
            form.FindBarEditItem.EditValue = "smit"
            Assert.Equal(1, form.WerknemerBindingSource.Count)
            Assert.Equal("W010", form.CodeTextEdit.Text)
            ' The shared answer replies Yes to the delete confirmation; setting it back to Nothing
            ' keeps later tests from receiving a canned reply.
            XtraMessageBox.Answer = DialogResult.Yes
            form.DeleteBarButtonItem.PerformClick()
            XtraMessageBox.Answer = Nothing
            Assert.Equal(0, form.WerknemerBindingSource.Count)
            ' Once the last shown row is deleted, the edit fields are disabled.
            Assert.False(form.DataLayoutControl1.Enabled)
        End Using
        Assert.DoesNotContain(Werknemers(), Function(w) w.Code = "W010")
    End Sub

    <Fact>
    Public Sub SearchAndActiveFilterNarrowTheListSortedByCode()
        TestDatabase.Voorbeeld()
        Using form As New WerknemerForm()
            form.Show()
            ' A function rather than a snapshot, so each call reads the grid as it is after the
            ' latest filter; column 0 holds the code.
            Dim codes = Function() form.SelectGridControl.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
            Assert.Equal({"W001", "W002", "W003", "W004"}, codes())
            form.FilterActiefCheckButton.Checked = True
            ' The active filter and the search combine: after both only W002 is left.
            Assert.Equal({"W001", "W002", "W003"}, codes())
            form.FindBarEditItem.EditValue = "vries"
            Assert.Equal({"W002"}, codes())
            ' The edit fields follow the single remaining row.
            Assert.Equal("Vries", form.AchternaamTextEdit.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WerknemerWithoutRequiredFieldsIsRefused()
        TestDatabase.Voorbeeld()
        Using form As New WerknemerForm()
            form.Show()
            form.NewBarButtonItem.PerformClick()
            form.AchternaamTextEdit.Text = "Smit"
            form.VestigingLookUpEdit.EditValue = 1
            form.AfdelingLookUpEdit.EditValue = 1
            ' The code is left empty here, so saving is refused and the new record stays in edit
            ' mode.
            Assert.False(form.MenuSave())
            Assert.True(form.InEditMode)
            ' A code of only spaces is refused as well.
            form.CodeTextEdit.Text = "  "
            Assert.False(form.MenuSave())
            Dim nieuw = form.WerknemerBindingSource.Current
            ' Changing the search while a refused new record is pending must not move the current
            ' record away from it.
            form.FindBarEditItem.EditValue = "vries"
            Assert.False(form.MenuSave())
            Assert.Same(nieuw, form.WerknemerBindingSource.Current)
        End Using
        ' None of the refused attempts reached the database: the four sample employees remain.
        Assert.Equal(4, Werknemers().Count)
    End Sub

    <Fact>
    Public Sub CancelRestoresTheStoredValues()
        TestDatabase.Voorbeeld()
        Using form As New WerknemerForm()
            form.Show()
            ' Position 1 is the second row, the employee named Vries.
            form.WerknemerBindingSource.Position = 1
            form.AchternaamTextEdit.Text = "Anders"
            ' Validation pushes the typed text into the bound entity, which the next assertion
            ' checks.
            form.ValidateChildren()
            Assert.Equal("Anders", CType(form.WerknemerBindingSource.Current, WerknemerEntity).Achternaam)
            ' Cancel puts back the stored surname in both the entity and its editor, and the
            ' database keeps it too.
            form.CancelBarButtonItem.PerformClick()
            Assert.False(form.InEditMode)
            Assert.Equal("Vries", CType(form.WerknemerBindingSource.Current, WerknemerEntity).Achternaam)
            Assert.Equal("Vries", form.AchternaamTextEdit.Text)
        End Using
        Assert.Equal("Vries", Werknemers()(1).Achternaam)
    End Sub

    <Fact>
    Public Sub NewWerknemerTakesTheHoursOfTheSettings()
        ' An empty database, so only the settings row saved below exists.
        TestDatabase.Leeg()
        Using adapter As New DataAccessAdapter()
            adapter.SaveEntity(New AdministratieInstellingenEntity With {.UrenMaandag = 7, .UrenWoensdag = 4, .UrenZondag = 1, .VrijeUren = 150, .AdvUren = 24})
        End Using
        Using form As New WerknemerForm()
            form.Show()
            ' Without any employee rows the edit fields start disabled.
            Assert.False(form.DataLayoutControl1.Enabled)
            form.NewBarButtonItem.PerformClick()
            Dim werknemer = CType(form.WerknemerBindingSource.Current, WerknemerEntity)
            Assert.True(werknemer.IsNew)
            ' The hours are copied from the settings: days that were not set stay 0, VrijeUren 150
            ' becomes VrijeUrenStandaard, VrijeUrenExtra stays 0, and AdvUren 24 is copied.
            Assert.Equal({7D, 0D, 4D, 0D, 0D, 0D, 1D, 150D, 0D, 24D}, {werknemer.UrenMaandag, werknemer.UrenDinsdag, werknemer.UrenWoensdag, werknemer.UrenDonderdag,
                         werknemer.UrenVrijdag, werknemer.UrenZaterdag, werknemer.UrenZondag, werknemer.VrijeUrenStandaard, werknemer.VrijeUrenExtra, werknemer.AdvUren})
            Assert.Equal(150D, form.StandaardUrenPerJaarCalcEdit.EditValue)
            Assert.True(form.DataLayoutControl1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingWithChangesAsksToSave()
        TestDatabase.Voorbeeld()
        ' Not in a Using block, because the test expects Close itself to dispose the form at the
        ' end.
        Dim form As New WerknemerForm()
        form.Show()
        form.AchternaamTextEdit.Focus()
        form.AchternaamTextEdit.Text = ""
        Assert.True(form.InEditMode)
        XtraMessageBox.Answer = DialogResult.Cancel
        ' Cancel in the save prompt keeps the form open.
        form.Close()
        Assert.False(form.IsDisposed)
        XtraMessageBox.Answer = DialogResult.Yes
        ' Yes does not close the form with the emptied surname either, as the next assertion
        ' checks.
        form.Close()
        Assert.False(form.IsDisposed)
        XtraMessageBox.Answer = DialogResult.No
        ' No discards the change and closes the form; the stored surname stays Jansen.
        form.Close()
        XtraMessageBox.Answer = Nothing
        Assert.True(form.IsDisposed)
        Assert.Equal("Jansen", Werknemers()(0).Achternaam)
    End Sub

    <Fact>
    Public Sub SettingsAreSavedWithTheLogo()
        TestDatabase.Leeg()
        Dim logo = IO.Path.GetTempFileName()
        ' A 4×4 PNG written to a temporary file serves as the logo to load.
        Using bitmap As New Drawing.Bitmap(4, 4)
            bitmap.Save(logo, Drawing.Imaging.ImageFormat.Png)
        End Using
        Using form As New AdministratieInstellingenForm()
            form.Show()
            form.TextEdit1.Text = "Test B.V."
            form.TextEdit2.Text = "6"
            form.TextEdit8.Text = "2"
            form.VerlofUrenPerJaarCalcEdit.Text = "150"
            form.LogoLaden(logo)
            Assert.NotNull(form.LogoPictureEdit.Image)
            form.SaveBarButtonItem.PerformClick()
        End Using
        Dim instellingen = Ophalen(Of AdministratieInstellingenEntity)(New AdministratieInstellingenEntityFactory()).Single()
        ' TextEdit2 maps to UrenMaandag and TextEdit8 to UrenZondag; BoekjaarBeginmaand, which the
        ' test never sets, is stored as 1.
        Assert.Equal({"Test B.V.", "6", "2", "150", "1"}, {instellingen.Bedrijfsnaam, CStr(instellingen.UrenMaandag), CStr(instellingen.UrenZondag), CStr(instellingen.VrijeUren), CStr(instellingen.BoekjaarBeginmaand)})
        ' The logo is stored as the exact bytes of the file.
        Assert.Equal(IO.File.ReadAllBytes(logo), instellingen.BedrijfsLogo)
        Using form As New AdministratieInstellingenForm()
            form.Show()
            Assert.Equal("Test B.V.", form.TextEdit1.Text)
            ' Deleting the logo and saving stores no logo, which the final assertion checks.
            form.LogoDeleteBarButtonItem.PerformClick()
            Assert.Null(form.LogoPictureEdit.Image)
            Assert.True(form.MenuSave())
        End Using
        Assert.Null(Ophalen(Of AdministratieInstellingenEntity)(New AdministratieInstellingenEntityFactory()).Single().BedrijfsLogo)
    End Sub

    <Fact>
    Public Sub VestigingAndAfdelingAreAddedInTheirOwnScreens()
        TestDatabase.Voorbeeld()
        Using main As New MainForm()
            main.Show()
            main.VestigingenNavBarItem.PerformClick()
            main.AfdelingenNavBarItem.PerformClick()
            ' A second click on Vestigingen opens no new window: two clicks on it and one on
            ' Afdelingen leave two MDI children.
            main.VestigingenNavBarItem.PerformClick()
            Assert.Equal(2, main.MdiChildren.Length)
            ' Both screens are the same form class, so one loop tests both.
            For Each form As VestigingAfdelingForm In main.MdiChildren
                Assert.Equal(2, form.GridControl1.Rows.Count)
                form.NewBarButtonItem.PerformClick()
                ' Index 2 is the new third row after the two sample rows; the form's caption gives
                ' the names "Vestigingen nieuw" and "Afdelingen nieuw" checked below.
                form.GridControl1.Rows(2).Cells(0).Value = form.Text & " nieuw"
                Assert.True(form.InEditMode)
                form.SaveBarButtonItem.PerformClick()
            Next
        End Using
        Assert.Equal("Vestigingen nieuw", Ophalen(Of VestigingEntity)(New VestigingEntityFactory()).Last().Naam)
        Assert.Equal("Afdelingen nieuw", Ophalen(Of AfdelingEntity)(New AfdelingEntityFactory()).Last().Naam)
    End Sub
End Class
