Partial Public Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These items are declared WithEvents so that the Handles clauses of the LinkClicked handlers
    ''' below can bind to them; an item without such a handler does nothing of its own when clicked.
    ''' </summary>
    Friend WithEvents VestigingenNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents AfdelingenNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents AdministratieInstellingenNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents WerknemersNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents RegistratieNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Private WithEvents RapportageNavBarGroup As DevExpress.XtraNavBar.NavBarGroup
    Private WithEvents BasisgegevensNavBarGroup As DevExpress.XtraNavBar.NavBarGroup
    Private WithEvents VerlofregistratieNavBarGroup As DevExpress.XtraNavBar.NavBarGroup
    Private WithEvents InstellingenNavBarGroup As DevExpress.XtraNavBar.NavBarGroup
    Private WithEvents TotaaloverzichtVakantiedagenNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents RapportageVerlofkaartenNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents RapportageVakantieplannerNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents LicentieNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents DatabaseNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents DbVoorbeeldNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents DbLiveNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents JaaropbouwNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents RapportageDiversenNavBarItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents HelpNavBarItem As DevExpress.XtraNavBar.NavBarItem

    ''' <summary>
    ''' Shows a screen as an MDI child, one of each kind: an open one comes to the front.
    ''' </summary>
    Friend Function ShowChild(Of T As {Form, New})() As T
        ' OfType matches an open child of type T or of a type derived from it, so a screen already
        ' open is reused instead of a second copy being made.
        Dim child = MdiChildren.OfType(Of T)().FirstOrDefault()
        If child Is Nothing Then
            child = New T()
            child.MdiParent = Me
            child.Show()
        End If
        ' Activate runs in both cases, so a new screen gets focus too; an existing one that was
        ' behind others comes to the front.
        child.Activate()
        Return child
    End Function

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The bar caption is filled once at startup; later it changes only through
        ' LicentiehouderTonen, which DatabaseGebruiken calls after a switch.
        LicentiehouderTonen()
    End Sub

    ''' <summary>
    ''' Shows the licence holder of the database in use on the bar.
    ''' </summary>
    Friend Sub LicentiehouderTonen()
        ' The caption is rebuilt from Business.Licentiehouder on each call, so it reflects
        ' whichever database the adapter points at when the call runs.
        LicenseOwnerBarStaticItem.Caption = "Licentie voor: " & Business.Licentiehouder()
    End Sub

    Private Sub RegistratieNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles RegistratieNavBarItem.LinkClicked
        ShowChild(Of VerlofregistratieForm)()
    End Sub

    Private Sub JaaropbouwNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles JaaropbouwNavBarItem.LinkClicked
        ShowChild(Of JaarovergangForm)()
    End Sub

    Private Sub WerknemersNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles WerknemersNavBarItem.LinkClicked
        ShowChild(Of WerknemerForm)()
    End Sub

    Private Sub AdministratieInstellingenNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles AdministratieInstellingenNavBarItem.LinkClicked
        ShowChild(Of AdministratieInstellingenForm)()
    End Sub

    Private Sub RapportageVakantieplannerNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles RapportageVakantieplannerNavBarItem.LinkClicked
        ShowChild(Of VakantieplannerForm)()
    End Sub

    Private Sub DbVoorbeeldNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles DbVoorbeeldNavBarItem.LinkClicked
        ' The sample and live items pass no path, so the live path already configured is kept and
        ' only the sample/live choice changes.
        DatabaseGebruiken(True)
    End Sub

    Private Sub DbLiveNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles DbLiveNavBarItem.LinkClicked
        DatabaseGebruiken(False)
    End Sub

    Private Sub DatabaseNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles DatabaseNavBarItem.LinkClicked
        ' CheckFileExists is False, so the dialog also accepts a path to a file that does not
        ' exist yet; the dialog opens on the current live path.
        Using dialog As New OpenFileDialog With {.Title = "Live database", .FileName = DAL.DatabaseSpecific.DataAccessAdapter.LiveDatabasePad,
                                                 .CheckFileExists = False, .Filter = "Database (*.db)|*.db|Alle bestanden (*.*)|*.*"}
            ' On Cancel nothing happens; on OK the Boolean result of DatabaseGebruiken is not
            ' used, because that method shows its own message on failure.
            If dialog.ShowDialog(Me) = DialogResult.OK Then DatabaseGebruiken(False, dialog.FileName)
        End Using
    End Sub

    ''' <summary>
    ''' Closes the child screens, then uses the sample database or the live one (at livePad when given).
    ''' False, and no switch, when a screen stays open or the file is no database of the program (with a message).
    ''' </summary>
    Friend Function DatabaseGebruiken(voorbeeld As Boolean, Optional livePad As String = Nothing) As Boolean
        ' A child can refuse to close, for example through its own closing handler, so it may
        ' still be open after Close returns.
        For Each child In MdiChildren
            child.Close()
        Next
        ' If any screen stayed open, the method returns before changing any setting, so no screen
        ' keeps working against a database that was swapped underneath it.
        If MdiChildren.Length > 0 Then Return False
        ' The old values are saved before the adapter is changed, so the Catch block can write
        ' them back.
        Dim vorigPad = My.Settings.LiveDatabasePad, vorigVoorbeeld = My.Settings.VoorbeeldDatabaseGebruiken
        ' With livePad Nothing, the live path keeps its current value; only the sample flag below
        ' is set.
        If livePad IsNot Nothing Then DAL.DatabaseSpecific.DataAccessAdapter.LiveDatabasePad = livePad
        DAL.DatabaseSpecific.DataAccessAdapter.VoorbeeldDatabaseGebruiken = voorbeeld
        Try
            ' Showing the licence holder acts as the probe of the new database: a SqliteException
            ' raised on the way is taken to mean the file is not a database of this program.
            LicentiehouderTonen()
        Catch ex As Mono.Data.Sqlite.SqliteException
            ' DatabasePad is read after the switch, so the message names the file that failed
            ' rather than the previous one.
            DevExpress.XtraEditors.XtraMessageBox.Show(DAL.DatabaseSpecific.DataAccessAdapter.DatabasePad & " is geen database van dit programma." & vbCrLf & ex.Message, DatabaseNavBarItem.Caption, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Both settings go back to the values read before the switch; the caption keeps its
            ' old text because the failed call never assigned it.
            My.Settings.LiveDatabasePad = vorigPad
            My.Settings.VoorbeeldDatabaseGebruiken = vorigVoorbeeld
            Return False
        End Try
        Return True
    End Function

    Private Sub VestigingenNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles VestigingenNavBarItem.LinkClicked
        ShowChild(Of VestigingenForm)()
    End Sub

    Private Sub AfdelingenNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles AfdelingenNavBarItem.LinkClicked
        ShowChild(Of AfdelingenForm)()
    End Sub

    Private Sub TotaaloverzichtVakantiedagenNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles TotaaloverzichtVakantiedagenNavBarItem.LinkClicked
        ' Unlike the screens opened through ShowChild, a new report instance is made on each
        ' click, so several previews can be open at once.
        Call New TotaaloverzichtVakantiedagenReport().ShowPreview()
    End Sub

    Private Sub RapportageVerlofkaartenNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles RapportageVerlofkaartenNavBarItem.LinkClicked
        Call New VerlofkaartReport().ShowPreview()
    End Sub

    Private Sub LicentieNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles LicentieNavBarItem.LinkClicked
        ' The licence holder is read again here rather than taken from the bar, and the item's
        ' Hint serves as the box title.
        DevExpress.XtraEditors.XtraMessageBox.Show("Licentie voor: " & Business.Licentiehouder(), LicentieNavBarItem.Hint, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub HelpNavBarItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles HelpNavBarItem.LinkClicked
        With My.Application.Info
            ' Title, version and description come from the application's assembly information.
            DevExpress.XtraEditors.XtraMessageBox.Show(.Title & " " & .Version.ToString() & vbCrLf & .Description, HelpNavBarItem.Caption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End With
    End Sub
End Class
