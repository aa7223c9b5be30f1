Imports DevExpress.XtraEditors

Public Class MainFormTests
    ''' <summary>Shows MainForm and opens a screen through its item, as the program does.</summary>
    Friend Shared Function Openen(Of T As Form)(main As MainForm, item As DevExpress.XtraNavBar.NavBarItem) As T
        main.Show()
        item.PerformClick()
        Return main.MdiChildren.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub MainFormShowsItsNavigationGroupsAndItems()
        Using form As New MainForm()
            form.Show()
            ' The total of item links over the 4 groups must match the 15 items.
            Assert.Equal(4, form.NavigatieBarControl.Groups.Count)
            Assert.Equal(15, form.NavigatieBarControl.Items.Count)
            Assert.Equal(15, form.NavigatieBarControl.Groups.Sum(Function(g) g.ItemLinks.Count))
        End Using
    End Sub

    <Fact>
    Public Sub LicenceHolderIsTheSavedBedrijfsnaamAndHelpNamesTheProgram()
        TestDatabase.Voorbeeld()
        ' Message boxes from the Licentie and Help items are answered with the preset OK, which is
        ' cleared in Finally so other tests do not get it.
        XtraMessageBox.Answer = DialogResult.OK
        Try
            Using form As New MainForm()
                form.Show()
                Assert.Equal("Licentie voor: Voorbeeld B.V.", form.LicenseOwnerBarStaticItem.Caption)
                form.AdministratieInstellingenNavBarItem.PerformClick()
                Dim instellingen = form.MdiChildren.OfType(Of AdministratieInstellingenForm)().Single()
                instellingen.TextEdit1.EditValue = "Bakkerij Jansen"
                ' Saving the new Bedrijfsnaam changes the status bar caption at once, and it also
                ' changes the licence text and the header of a report made later.
                instellingen.SaveBarButtonItem.PerformClick()
                Assert.Equal("Licentie voor: Bakkerij Jansen", form.LicenseOwnerBarStaticItem.Caption)
                form.LicentieNavBarItem.PerformClick()
                Assert.Equal("Licentie voor: Bakkerij Jansen", XtraMessageBox.LastText)
                Using kaart = VerlofkaartReport.Maken(1, 1, "Verlof")
                    kaart.CreateDocument()
                    Assert.Contains("Bakkerij Jansen", kaart.PrintingSystem.Pages(0))
                End Using
                form.HelpNavBarItem.PerformClick()
                ' The Help text must start with the program name and version, then a line break
                ' and the description.
                Assert.StartsWith("Verlofregistratie 1.0.0.0" & vbCrLf & "Registratie van verlof", XtraMessageBox.LastText)
            End Using
        Finally
            XtraMessageBox.Answer = Nothing
        End Try
    End Sub
End Class
