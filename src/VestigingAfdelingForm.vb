Imports DevExpress.XtraEditors
Imports SD.LLBLGen.Pro.ORMSupportClasses
Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.FactoryClasses
Imports Verlofregistratie.DAL.HelperClasses

''' <summary>
''' The editable list of the names of one kind of entity: vestigingen or afdelingen.
''' </summary>
Partial Public Class VestigingAfdelingForm
    Implements IEditableForm

    ''' <summary>
    ''' The entities of the one kind, bound to the grid through BindingSource1; LoadData fetches
    ''' into it and MenuSave saves it as a whole.
    ''' </summary>
    Private ReadOnly m_lijst As EntityCollection

    ''' <summary>
    ''' The factory decides which entity kind the collection holds and fetches, and the title
    ''' becomes the caption. The collection is bound before Load, so the list FormLoad fetches is
    ''' already on the grid.
    ''' </summary>
    Public Sub New(factory As IEntityFactory2, titel As String)
        InitializeComponent()
        m_lijst = New EntityCollection(factory)
        BindingSource1.DataSource = m_lijst
        Text = titel
    End Sub

    Public Property InEditMode As Boolean Implements IEditableForm.InEditMode

    Private Sub VestigingAfdelingForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        FormLoad()
    End Sub

    Private Sub VestigingAfdelingForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        FormClose(e)
    End Sub

    Private Sub NewBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles NewBarButtonItem.ItemClick
        MenuNew()
    End Sub

    Private Sub DeleteBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles DeleteBarButtonItem.ItemClick
        MenuDelete()
    End Sub

    Private Sub SaveBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles SaveBarButtonItem.ItemClick
        MenuSave()
    End Sub

    Private Sub CancelBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles CancelBarButtonItem.ItemClick
        MenuCancel()
    End Sub

    ''' <summary>
    ''' HandleEmptyList runs last so Delete matches the fetched count; a table with no rows leaves
    ''' Delete disabled.
    ''' </summary>
    Public Sub FormLoad() Implements IEditableForm.FormLoad
        LoadData()
        InitValidation()
        AttachChangingEvents()
        HandleEmptyList()
    End Sub

    ''' <summary>
    ''' Passes this form and the closing arguments to the shared WijzigingenOpslaan; the ByRef
    ''' parameter matches IEditableForm.
    ''' </summary>
    Public Sub FormClose(ByRef e As FormClosingEventArgs) Implements IEditableForm.FormClose
        WijzigingenOpslaan(Me, e)
    End Sub

    Public Sub MenuNew() Implements IEditableForm.MenuNew
        ' AddNew appends a new entity to m_lijst through the binding source; finding its index and
        ' setting Position makes that row current.
        BindingSource1.Position = BindingSource1.IndexOf(BindingSource1.AddNew())
        PopulateDefaults()
        ' Re-enables Delete, because the list now has at least one row.
        HandleEmptyList()
        InEditMode = True
    End Sub

    Public Sub MenuCancel() Implements IEditableForm.MenuCancel
        ' Drops the edits by fetching the stored rows again into m_lijst, then resets Delete and
        ' edit mode.
        LoadData()
        HandleEmptyList()
        InEditMode = False
    End Sub

    Public Function MenuSave() As Boolean Implements IEditableForm.MenuSave
        ' Ends the grid's pending cell edit first, so a value still in the cell editor reaches the
        ' entity before the save.
        GridControl1.EndEdit()
        Using adapter As New DataAccessAdapter()
            adapter.SaveEntityCollection(m_lijst)
        End Using
        ' Reached only when the save returns without an exception; if the save throws, the form
        ' stays in edit mode.
        InEditMode = False
        Return True
    End Function

    Public Function MenuDelete() As Boolean Implements IEditableForm.MenuDelete
        Dim item = BindingSource1.Current
        ' Returns False with nothing changed when there is no current row or the answer is not
        ' Yes; the prompt shows the entity's Naam.
        If item Is Nothing OrElse XtraMessageBox.Show(item.Naam & " verwijderen?", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Return False
        ' A row added but never saved has no database record, so only a stored row is deleted
        ' through the adapter; both kinds leave the list through RemoveCurrent.
        If Not item.IsNew Then
            Using adapter As New DataAccessAdapter()
                adapter.DeleteEntity(item)
            End Using
        End If
        BindingSource1.RemoveCurrent()
        HandleEmptyList()
        Return True
    End Function

    Public Sub LoadData() Implements IEditableForm.LoadData
        Using adapter As New DataAccessAdapter()
            adapter.FetchEntityCollection(m_lijst)
        End Using
    End Sub

    ''' <summary>
    ''' A new row has only its name, which the user types.
    ''' </summary>
    Public Sub PopulateDefaults() Implements IEditableForm.PopulateDefaults
    End Sub

    Public Sub InitValidation() Implements IEditableForm.InitValidation
    End Sub

    Public Sub AttachChangingEvents() Implements IEditableForm.AttachChangingEvents
        ' Any cell change in the grid turns on edit mode through EditValueModified.
        AddHandler GridControl1.CellValueChanged, AddressOf EditValueModified
    End Sub

    Public Sub EditValueModified(sender As Object, e As EventArgs) Implements IEditableForm.EditValueModified
        InEditMode = True
    End Sub

    Public Sub HandleEmptyList() Implements IEditableForm.HandleEmptyList
        ' Delete is enabled only while a row is left; deleting the last one disables it.
        DeleteBarButtonItem.Enabled = BindingSource1.Count > 0
    End Sub
End Class

Public Class VestigingenForm
    Inherits VestigingAfdelingForm
    ''' <summary>
    ''' Parameterless, so the form can be created without arguments; it fixes the vestiging factory
    ''' and title.
    ''' </summary>
    Public Sub New()
        MyBase.New(New VestigingEntityFactory(), "Vestigingen")
    End Sub
End Class

Public Class AfdelingenForm
    Inherits VestigingAfdelingForm
    ''' <summary>
    ''' Parameterless like VestigingenForm, with the afdeling factory and title.
    ''' </summary>
    Public Sub New()
        MyBase.New(New AfdelingEntityFactory(), "Afdelingen")
    End Sub
End Class
