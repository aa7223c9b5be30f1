Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports Verlofregistratie.Business
Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.EntityClasses
Imports Verlofregistratie.DAL.FactoryClasses
Imports Verlofregistratie.DAL.HelperClasses

Partial Public Class WerknemerForm
    Implements IEditableForm

    ' All werknemers; the list shows those that pass the search and the filter.
    Private ReadOnly m_alle As New EntityCollection(New WerknemerEntityFactory())
    ''' <summary>
    ''' The subset of m_alle that Filteren lists. WerknemerBindingSource is bound to this
    ''' collection, and both collections hold the same entity objects.
    ''' </summary>
    Private ReadOnly m_werknemers As New EntityCollection(New WerknemerEntityFactory())

    Public Property InEditMode As Boolean Implements IEditableForm.InEditMode

    ''' <summary>
    ''' The werknemer shown in the editors, or Nothing when the list is empty.
    ''' </summary>
    Private ReadOnly Property Huidige As WerknemerEntity
        Get
            Return TryCast(WerknemerBindingSource.Current, WerknemerEntity)
        End Get
    End Property

    Private Sub WerknemerForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        FormLoad()
    End Sub

    Private Sub WerknemerForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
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
    ''' Both the search text and the active-only toggle rebuild the listed werknemers at once.
    ''' </summary>
    Private Sub Filter_Changed(sender As Object, e As EventArgs) Handles FindBarEditItem.EditValueChanged, FilterActiefCheckButton.CheckedChanged
        Filteren()
    End Sub

    Public Sub FormLoad() Implements IEditableForm.FormLoad
        LoadData()
        InitValidation()
        AttachChangingEvents()
        HandleEmptyList()
    End Sub

    Public Sub FormClose(ByRef e As FormClosingEventArgs) Implements IEditableForm.FormClose
        WijzigingenOpslaan(Me, e)
    End Sub

    Public Sub MenuNew() Implements IEditableForm.MenuNew
        ' ValidateChildren pushes a value still in the focused editor into the current werknemer
        ' before the new one becomes current.
        ValidateChildren()
        Dim werknemer = WerknemerBindingSource.AddNew()
        ' AddNew only adds to m_werknemers, the bound list. Adding to m_alle too keeps the
        ' werknemer through a later Filteren and includes it in MenuSave.
        m_alle.Add(CType(werknemer, WerknemerEntity))
        WerknemerBindingSource.Position = WerknemerBindingSource.IndexOf(werknemer)
        PopulateDefaults()
        ' Refreshes the editors so the defaults just set appear, and keeps the new werknemer
        ' current.
        Tonen(werknemer)
        HandleEmptyList()
        InEditMode = True
    End Sub

    Public Sub MenuCancel() Implements IEditableForm.MenuCancel
        ' Remembers the current Id, or 0 when the list is empty, so the same werknemer can be
        ' found after the reload.
        Dim id = If(Huidige Is Nothing, 0, Huidige.Id)
        LoadData()
        ' FindIndex gives -1 when no listed werknemer has that Id, and Math.Max turns that into
        ' the first row; with Id 7 at index 3, row 3 becomes current again.
        WerknemerBindingSource.Position = Math.Max(0, m_werknemers.Cast(Of WerknemerEntity)().ToList().FindIndex(Function(w) w.Id = id))
        InEditMode = False
    End Sub

    ''' <summary>
    ''' Saves all werknemers when each new or changed one has its required fields; else shows the first that has not.
    ''' </summary>
    Public Function MenuSave() As Boolean Implements IEditableForm.MenuSave
        ValidateChildren()
        ' Remembered so that the werknemer shown before the checks is shown again after saving.
        Dim getoond = Huidige
        ' Checks every new or changed werknemer in m_alle, not only the listed ones. Each is shown
        ' in the editors and the validation rules run on it.
        For Each werknemer In m_alle.Cast(Of WerknemerEntity)().Where(Function(w) w.IsNew OrElse w.IsDirty)
            ' A werknemer hidden by the search or the active filter cannot be shown. Clearing both
            ' fires Filter_Changed, and Filteren then lists all werknemers.
            If Not m_werknemers.Contains(werknemer) Then FindBarEditItem.EditValue = Nothing : FilterActiefCheckButton.Checked = False
            Tonen(werknemer)
            ' Stops at the first werknemer that breaks a rule, leaving it current with its errors
            ' shown. Nothing is saved and edit mode stays on.
            If Not ValidationProvider.Validate() Then Return False
        Next
        Using adapter As New DataAccessAdapter()
            ' Saves all of m_alle, so changed werknemers hidden by the filter are saved too.
            adapter.SaveEntityCollection(m_alle)
        End Using
        Tonen(getoond)
        InEditMode = False
        Return True
    End Function

    Public Function MenuDelete() As Boolean Implements IEditableForm.MenuDelete
        ' The previous edit mode is restored at the end, because the delete itself is written to
        ' the database at once.
        Dim werknemer = Huidige, bewerkt = InEditMode
        If werknemer Is Nothing OrElse XtraMessageBox.Show("Werknemer " & werknemer.VolledigeNaam & " verwijderen?", Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Return False
        If Not werknemer.IsNew Then
            Using adapter As New DataAccessAdapter()
                adapter.DeleteEntity(werknemer)
            End Using
        End If
        ' Removed from m_alle too; otherwise the next Filteren would list it again and the next
        ' save would still hold it.
        m_alle.Remove(werknemer)
        WerknemerBindingSource.RemoveCurrent()
        HandleEmptyList()
        InEditMode = bewerkt
        Return True
    End Function

    Public Sub LoadData() Implements IEditableForm.LoadData
        ' The vestiging and afdeling lookups are refilled on each LoadData, MenuCancel included.
        VestigingenBindingSource.DataSource = Ophalen(Of VestigingEntity)(New VestigingEntityFactory())
        AfdelingenBindingSource.DataSource = Ophalen(Of AfdelingEntity)(New AfdelingEntityFactory())
        Using adapter As New DataAccessAdapter()
            adapter.FetchEntityCollection(m_alle)
        End Using
        ' The list shows m_werknemers, not m_alle; Filteren fills it from the werknemers just
        ' fetched.
        WerknemerBindingSource.DataSource = m_werknemers
        Filteren()
    End Sub

    ''' <summary>
    ''' A new werknemer takes the hours per weekday, the leave hours and the ADV hours of the administration settings.
    ''' </summary>
    Public Sub PopulateDefaults() Implements IEditableForm.PopulateDefaults
        ' Uses the first settings row. With no row, the new werknemer keeps the entity's own
        ' initial values.
        Dim instellingen = Ophalen(Of AdministratieInstellingenEntity)(New AdministratieInstellingenEntityFactory()).FirstOrDefault()
        If instellingen Is Nothing Then Return
        ' Huidige is the werknemer that MenuNew has just made current.
        With Huidige
            .UrenMaandag = instellingen.UrenMaandag
            .UrenDinsdag = instellingen.UrenDinsdag
            .UrenWoensdag = instellingen.UrenWoensdag
            .UrenDonderdag = instellingen.UrenDonderdag
            .UrenVrijdag = instellingen.UrenVrijdag
            .UrenZaterdag = instellingen.UrenZaterdag
            .UrenZondag = instellingen.UrenZondag
            .VrijeUrenStandaard = instellingen.VrijeUren
            .AdvUren = instellingen.AdvUren
        End With
    End Sub

    Public Sub InitValidation() Implements IEditableForm.InitValidation
        ' Code, surname, vestiging and afdeling must not be blank; MenuSave checks these rules
        ' through ValidationProvider.Validate.
        For Each editor As Control In {CodeTextEdit, AchternaamTextEdit, VestigingLookUpEdit, AfdelingLookUpEdit}
            ValidationProvider.SetValidationRule(editor, New ConditionValidationRule With {.ConditionOperator = ConditionOperator.IsNotBlank, .ErrorText = "Verplichte keuze"})
        Next
    End Sub

    Public Sub AttachChangingEvents() Implements IEditableForm.AttachChangingEvents
        KoppelEditors(Me, DataLayoutControl1.Controls)
    End Sub

    Public Sub EditValueModified(sender As Object, e As EventArgs) Implements IEditableForm.EditValueModified
        InEditMode = True
    End Sub

    Public Sub HandleEmptyList() Implements IEditableForm.HandleEmptyList
        ' With no werknemer listed, the editors are disabled as well as Delete, so nothing can be
        ' typed when there is no record.
        DataLayoutControl1.Enabled = WerknemerBindingSource.Count > 0
        DeleteBarButtonItem.Enabled = WerknemerBindingSource.Count > 0
    End Sub

    ' Shows the changed values (Mono's bindings miss PropertyChanged), the werknemer still the current one.
    Private Sub Tonen(werknemer As Object)
        ' ResetBindings(False) rereads the values of every item. Setting Position afterwards keeps
        ' the given werknemer current.
        WerknemerBindingSource.ResetBindings(False)
        WerknemerBindingSource.Position = WerknemerBindingSource.IndexOf(werknemer)
    End Sub

    ' Fills the list with the werknemers whose code or name holds the search text; with the filter on, active ones only.
    Private Sub Filteren()
        ' An empty search gives "", which IndexOf finds at 0 in any text, so every werknemer
        ' passes. A search for "jan" matches "A12 Jansen, J." regardless of case.
        Dim zoek = If(FindBarEditItem.EditValue, "").ToString().Trim()
        m_werknemers.Clear()
        For Each werknemer As WerknemerEntity In m_alle
            ' Inactive werknemers are dropped only while the active-only filter is checked.
            If (werknemer.Code & " " & werknemer.AchternaamVoorlettersVoornaam).IndexOf(zoek, StringComparison.CurrentCultureIgnoreCase) >= 0 AndAlso
               Not (FilterActiefCheckButton.Checked AndAlso werknemer.NietActief) Then m_werknemers.Add(werknemer)
        Next
        ' The collection is cleared and refilled in place, so the binding source keeps its
        ' DataSource; ResetBindings makes the bound controls reload it.
        m_werknemers.ResetBindings()
        HandleEmptyList()
    End Sub
End Class
