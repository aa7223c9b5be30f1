Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.EntityClasses
Imports Verlofregistratie.DAL.FactoryClasses
Imports Verlofregistratie.DAL.HelperClasses

Partial Public Class AdministratieInstellingenForm
    Implements IEditableForm

    ' The one row of the settings.
    Private ReadOnly m_instellingen As New EntityCollection(New AdministratieInstellingenEntityFactory())

    ''' <summary>
    ''' EditValueModified and LogoWijzigen set it True; MenuSave and MenuCancel set it back to
    ''' False.
    ''' </summary>
    Public Property InEditMode As Boolean Implements IEditableForm.InEditMode

    Private ReadOnly Property Huidige As AdministratieInstellingenEntity
        Get
            ' This is the row the bound controls show. Because m_instellingen is the DataSource,
            ' HandleEmptyList makes sure a row exists before the logo and default handlers use it.
            Return CType(AdministratieInstellingenBindingSource.Current, AdministratieInstellingenEntity)
        End Get
    End Property

    Private Sub AdministratieInstellingenForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        FormLoad()
    End Sub

    Private Sub AdministratieInstellingenForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        FormClose(e)
    End Sub

    Private Sub SaveBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SaveBarButtonItem.ItemClick
        MenuSave()
    End Sub

    Private Sub CancelBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CancelBarButtonItem.ItemClick
        MenuCancel()
    End Sub

    Private Sub LogoInsertBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles LogoInsertBarButtonItem.ItemClick
        ' The filter limits the dialog to common image extensions, and Using disposes the dialog
        ' whichever button closes it.
        Using dialog As New OpenFileDialog With {.Filter = "Afbeeldingen|*.png;*.jpg;*.jpeg;*.gif;*.bmp"}
            ' Only OK loads a file; cancelling leaves the logo and edit mode as they were.
            If dialog.ShowDialog(Me) = DialogResult.OK Then LogoLaden(dialog.FileName)
        End Using
    End Sub

    Private Sub LogoDeleteBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles LogoDeleteBarButtonItem.ItemClick
        ' Passing Nothing clears both the stored logo and the picture editor, and it still counts
        ' as an edit.
        LogoWijzigen(Nothing)
    End Sub

    ''' <summary>
    ''' Puts the bytes of the image file into BedrijfsLogo.
    ''' </summary>
    Friend Sub LogoLaden(pad As String)
        ' The whole file is read at once. If reading throws, the exception leaves here before
        ' LogoWijzigen runs, so the row and the editor keep their old logo.
        LogoWijzigen(IO.File.ReadAllBytes(pad))
    End Sub

    Private Sub LogoWijzigen(logo As Byte())
        ' The entity field and the editor are set separately, so the picture shows the new bytes
        ' at once without rebinding.
        Huidige.BedrijfsLogo = logo
        LogoPictureEdit.EditValue = logo
        InEditMode = True
    End Sub

    Public Sub FormLoad() Implements IEditableForm.FormLoad
        ' Data is fetched and bound first, so the editors hooked next already show the row.
        ' HandleEmptyList comes last, so any row it adds is made after the binding source has its
        ' DataSource.
        LoadData()
        InitValidation()
        AttachChangingEvents()
        HandleEmptyList()
    End Sub

    Public Sub FormClose(ByRef e As FormClosingEventArgs) Implements IEditableForm.FormClose
        WijzigingenOpslaan(Me, e)
    End Sub

    ''' <summary>
    ''' Makes the settings row when there is none.
    ''' </summary>
    Public Sub MenuNew() Implements IEditableForm.MenuNew
        ' AddNew adds the new entity to the bound m_instellingen, so MenuSave later saves it with
        ' the rest of the collection.
        AdministratieInstellingenBindingSource.AddNew()
        PopulateDefaults()
        ' ResetBindings makes the controls read the row again, so they show the default just set.
        AdministratieInstellingenBindingSource.ResetBindings(False)
    End Sub

    Public Sub MenuCancel() Implements IEditableForm.MenuCancel
        ' Refetching from the database replaces unsaved edits, and HandleEmptyList then adds a
        ' fresh row if the table is still empty.
        LoadData()
        HandleEmptyList()
        InEditMode = False
    End Sub

    Public Function MenuSave() As Boolean Implements IEditableForm.MenuSave
        ' Validating the editors lets their bound values reach the entity before the collection is
        ' saved.
        ValidateChildren()
        Using adapter As New DataAccessAdapter()
            adapter.SaveEntityCollection(m_instellingen)
        End Using
        AdministratieInstellingenBindingSource.ResetBindings(False)
        InEditMode = False
        ' The main form shows the licence holder again, which Licentiehouder reads from the saved
        ' Bedrijfsnaam.
        If TypeOf MdiParent Is MainForm Then CType(MdiParent, MainForm).LicentiehouderTonen()
        Return True
    End Function

    ''' <summary>
    ''' The settings row is not deleted.
    ''' </summary>
    Public Function MenuDelete() As Boolean Implements IEditableForm.MenuDelete
        ' Returning False leaves the settings row in place.
        Return False
    End Function

    Public Sub LoadData() Implements IEditableForm.LoadData
        Using adapter As New DataAccessAdapter()
            adapter.FetchEntityCollection(m_instellingen)
        End Using
        AdministratieInstellingenBindingSource.DataSource = m_instellingen
    End Sub

    Public Sub PopulateDefaults() Implements IEditableForm.PopulateDefaults
        ' A new settings row starts its boekjaar in month 1.
        Huidige.BoekjaarBeginmaand = 1
    End Sub

    Public Sub InitValidation() Implements IEditableForm.InitValidation
    End Sub

    Public Sub AttachChangingEvents() Implements IEditableForm.AttachChangingEvents
        KoppelEditors(Me, DataLayoutControl1.Controls)
    End Sub

    Public Sub EditValueModified(sender As Object, e As EventArgs) Implements IEditableForm.EditValueModified
        InEditMode = True
    End Sub

    Public Sub HandleEmptyList() Implements IEditableForm.HandleEmptyList
        ' This form adds a row only when the fetch returned none.
        If m_instellingen.Count = 0 Then MenuNew()
    End Sub
End Class
