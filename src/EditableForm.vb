Imports DevExpress.XtraEditors

''' <summary>
''' What the editable screens (IEditableForm) share.
''' </summary>
Friend Module EditableForm
    ''' <summary>
    ''' Asks about unsaved changes: Yes saves (the screen stays open when that fails), No discards them, Cancel keeps
    ''' the screen open.
    ''' </summary>
    Friend Sub WijzigingenOpslaan(form As IEditableForm, e As FormClosingEventArgs)
        If Not form.InEditMode Then Return
        Select Case XtraMessageBox.Show("Wijzigingen opslaan?", CType(form, Form).Text, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Case DialogResult.Yes
                e.Cancel = Not form.MenuSave()
            Case DialogResult.Cancel
                e.Cancel = True
        End Select
    End Sub

    ''' <summary>
    ''' Calls the form's EditValueModified when the value of one of the editors changes while it has the focus (a
    ''' person edits it, the bindings do not). An editor without a value writes Nothing to its field (Mono's bindings
    ''' would write DBNull, which a String or nullable field refuses).
    ''' </summary>
    Friend Sub KoppelEditors(form As IEditableForm, editors As IEnumerable)
        For Each editor As Control In editors
            Dim changed = editor.GetType().GetEvent("EditValueChanged")
            If changed IsNot Nothing Then changed.AddEventHandler(editor, New EventHandler(Sub(sender, e) If editor.Focused Then form.EditValueModified(sender, e)))
            For Each binding As Binding In editor.DataBindings
                AddHandler binding.Parse, Sub(s, e) If IsDBNull(e.Value) Then e.Value = Nothing
            Next
        Next
    End Sub
End Module
