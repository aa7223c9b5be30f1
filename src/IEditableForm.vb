''' <summary>
''' Declares what a data-entry form must implement: load and close hooks, menu commands (save and
''' delete return a Boolean), data, default and validation setup, an edit-mode flag, and
''' EditValueModified, whose signature fits a standard EventHandler for control change events.
''' </summary>
Public Interface IEditableForm
    Sub FormLoad()
    Sub FormClose(ByRef e As System.Windows.Forms.FormClosingEventArgs)

    Sub MenuNew()
    Sub MenuCancel()
    Function MenuSave() As Boolean
    Function MenuDelete() As Boolean

    Sub LoadData()
    Sub PopulateDefaults()
    Sub InitValidation()

    Property InEditMode() As Boolean
    Sub AttachChangingEvents()
    Sub EditValueModified(ByVal sender As Object, ByVal e As System.EventArgs)

    Sub HandleEmptyList()
End Interface
