Imports Verlofregistratie.Business
Imports Verlofregistratie.DAL.DatabaseSpecific
Imports Verlofregistratie.DAL.EntityClasses

Partial Public Class VerlofregistratieForm
    Private Sub VerlofregistratieForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' One adapter fetches the types, werknemers and boekjaren bound to the editors;
        ' LoadMutaties and VernieuwOverzicht read these collections.
        Using adapter As New DataAccessAdapter()
            adapter.FetchEntityCollection(MutatieTypeEntityCollection)
            adapter.FetchEntityCollection(WerknemerEntityCollection)
            adapter.FetchEntityCollection(BoekjaarEntityCollection)
        End Using
        ' Sorts through IBindingList by the Begindatum property, descending, so index 0 is the
        ' boekjaar that begins last.
        CType(BoekjaarEntityCollection, System.ComponentModel.IBindingList).ApplySort(System.ComponentModel.TypeDescriptor.GetProperties(GetType(BoekjaarEntity))("Begindatum"), System.ComponentModel.ListSortDirection.Descending)
        ' No werknemer at start: the grid stays empty and disabled until one is chosen.
        FindWerknemerBarEditItem.EditValue = Nothing
        ' Setting the value raises EditValueChanged, which loads the mutations; the explicit call
        ' below still fills the grid when there is no boekjaar.
        If BoekjaarEntityCollection.Count > 0 Then BoekjaarBarEditItem.EditValue = CType(BoekjaarEntityCollection(0), BoekjaarEntity).Id
        LoadMutaties()
    End Sub

    Private Function GekozenWerknemer() As WerknemerEntity
        ' Equals on Object: a boxed id matches an EditValue of the same type and value; Nothing
        ' when nothing is chosen.
        Return WerknemerEntityCollection.Cast(Of WerknemerEntity)().FirstOrDefault(Function(w) Equals(w.Id, FindWerknemerBarEditItem.EditValue))
    End Function

    Private Function GekozenBoekjaar() As BoekjaarEntity
        Return BoekjaarEntityCollection.Cast(Of BoekjaarEntity)().FirstOrDefault(Function(b) Equals(b.Id, BoekjaarBarEditItem.EditValue))
    End Function

    Private Sub BarEditItem_EditValueChanged(sender As Object, e As EventArgs) Handles BoekjaarBarEditItem.EditValueChanged, FindWerknemerBarEditItem.EditValueChanged
        LoadMutaties()
    End Sub

    ''' <summary>The chosen werknemer's mutations in the chosen boekjaar, its hours and the overview.</summary>
    Private Sub LoadMutaties()
        Dim werknemer = GekozenWerknemer()
        Dim boekjaar = GekozenBoekjaar()
        ' Emptied first, so with either choice missing the grid shows nothing.
        MutatiesEntityCollection.Clear()
        If werknemer IsNot Nothing AndAlso boekjaar IsNot Nothing Then
            ' Fetches every mutation and filters in memory on werknemer and boekjaar.
            For Each mutatie In Ophalen(Of MutatieEntity)(New DAL.FactoryClasses.MutatieEntityFactory())
                If mutatie.WerknemerId = werknemer.Id AndAlso InBoekjaar(mutatie, boekjaar) Then MutatiesEntityCollection.Add(mutatie)
            Next
        End If
        ' Disabled without both choices; InitNewRow relies on a chosen werknemer.
        MutatiesGridControl.Enabled = werknemer IsNot Nothing AndAlso boekjaar IsNot Nothing
        ' CObj gives If the type Object, so no werknemer clears the editor instead of showing 0.
        UrenMaandagTextEdit.EditValue = If(werknemer Is Nothing, Nothing, CObj(werknemer.UrenMaandag))
        UrenVrijdagTextEdit.EditValue = If(werknemer Is Nothing, Nothing, CObj(werknemer.UrenVrijdag))
        VernieuwOverzicht()
    End Sub

    ''' <summary>Fills the overview per mutation type and the balance from the mutations in the grid.</summary>
    Private Sub VernieuwOverzicht()
        ' Works from the grid's collection, so saves and deletes show once it is called again.
        Dim mutaties = MutatiesEntityCollection.Cast(Of MutatieEntity)().ToList()
        Dim typen = MutatieTypeEntityCollection.Cast(Of MutatieTypeEntity)().ToList()
        TotalsDataset.Totals.Clear()
        For Each type In typen
            Dim vanType = mutaties.Where(Function(m) m.MutatieTypeId = type.Id).ToList()
            ' Types without mutations get no row.
            If vanType.Count = 0 Then Continue For
            Dim row = TotalsDataset.Totals.NewTotalsRow()
            row.Soort = type.Naam
            row.SoortAdv = type.Adv
            ' Accrual types fill Opgebouwd, all others Afgeboekt; the other column stays unset.
            If type.Opbouw Then row.Opgebouwd = vanType.Sum(Function(m) m.Uren) Else row.Afgeboekt = vanType.Sum(Function(m) m.Uren)
            Dim vervaldata = vanType.Where(Function(m) m.Vervaldatum.HasValue).Select(Function(m) m.Vervaldatum.Value).ToList()
            ' Earliest vervaldatum among the type's mutations; unset when none has one.
            If vervaldata.Count > 0 Then row.Vervaldatum = vervaldata.Min()
            TotalsDataset.Totals.AddTotalsRow(row)
        Next
        Dim werknemer = GekozenWerknemer()
        If werknemer Is Nothing Then
            ' Without a werknemer Dagen has no one to convert for, so the label is emptied.
            UrenDagenLabelControl3.Text = ""
            Return
        End If
        Dim verlof = Saldo(mutaties, typen, False)
        Dim adv = Saldo(mutaties, typen, True)
        ' 0.## shows at most two decimals and drops trailing zeros, e.g. 7.50 as 7.5.
        UrenDagenLabelControl3.Text = String.Format("Saldo verlof: {0:0.##} uur = {1:0.##} dagen" & vbCrLf & "Saldo ADV: {2:0.##} uur = {3:0.##} dagen",
                                                    verlof, Dagen(verlof, werknemer), adv, Dagen(adv, werknemer))
    End Sub

    Private Sub MutatiesGridView_InitNewRow(sender As Object, e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles MutatiesGridView.InitNewRow
        Dim mutatie = CType(MutatiesGridView.GetRow(e.RowHandle), MutatieEntity)
        Dim werknemer = GekozenWerknemer()
        ' werknemer is assumed chosen here; new rows start as Opgenomen today with the hours
        ' UrenOpDag gives for today.
        mutatie.WerknemerId = werknemer.Id
        mutatie.MutatieTypeId = MutatieSoort.Opgenomen
        mutatie.Datum = Date.Today
        mutatie.Uren = UrenOpDag(werknemer, mutatie.Datum)
    End Sub

    ''' <summary>Saves the row's mutation; the first date of a new row sets its hours to the werknemer's hours that weekday.</summary>
    Private Sub MutatiesGridView_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles MutatiesGridView.CellValueChanged
        Dim mutatie = CType(MutatiesGridView.GetRow(e.RowHandle), MutatieEntity)
        ' Only a date change on a new row resets its hours; hours on saved rows stay as edited.
        ' Every cell change is saved at once.
        If e.Column Is colDatum AndAlso mutatie.IsNew Then mutatie.Uren = UrenOpDag(GekozenWerknemer(), mutatie.Datum)
        Using adapter As New DataAccessAdapter()
            adapter.SaveEntity(mutatie)
        End Using
        VernieuwOverzicht()
    End Sub

    Private Sub DeleteRowRepositoryItemButtonEdit_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles DeleteRowRepositoryItemButtonEdit.ButtonClick
        Dim mutatie = CType(MutatiesGridView.GetFocusedRow(), MutatieEntity)
        Using adapter As New DataAccessAdapter()
            ' Deleted in the database first, then from the grid's collection, then the overview is
            ' refilled.
            adapter.DeleteEntity(mutatie)
        End Using
        MutatiesEntityCollection.Remove(mutatie)
        VernieuwOverzicht()
    End Sub

    Private Sub VervaldataHerrekenSimpleButton_Click(sender As Object, e As EventArgs) Handles VervaldataHerrekenSimpleButton.Click
        Dim boekjaar = GekozenBoekjaar()
        Using adapter As New DataAccessAdapter()
            For Each mutatie As MutatieEntity In MutatiesEntityCollection
                ' Carried balance rows keep the vervaldata Verwerken gave them; all others get
                ' Vervaldatum(soort, boekjaar) of the chosen boekjaar and are saved.
                If mutatie.Omschrijving = SaldoVorigJaar Then Continue For
                mutatie.Vervaldatum = Vervaldatum(CType(mutatie.MutatieTypeId, MutatieSoort), boekjaar)
                adapter.SaveEntity(mutatie)
            Next
        End Using
        VernieuwOverzicht()
    End Sub

    Private Sub VerlofPrintVoorbeeldBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles VerlofPrintVoorbeeldBarButtonItem.ItemClick
        ' The raw EditValues go to Maken; with no werknemer chosen CInt gives 0 and the card
        ' covers all werknemers.
        VerlofkaartReport.Maken(BoekjaarBarEditItem.EditValue, FindWerknemerBarEditItem.EditValue, "Verlof").ShowPreview()
    End Sub

    Private Sub VerlofPrintBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles VerlofPrintBarButtonItem.ItemClick, PrintVerlofkaartBarButtonItem.ItemClick
        ' Two bar items share each print handler.
        VerlofkaartReport.Maken(BoekjaarBarEditItem.EditValue, FindWerknemerBarEditItem.EditValue, "Verlof").Print()
    End Sub

    Private Sub AdvPrintVoorbeeldBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles AdvPrintVoorbeeldBarButtonItem.ItemClick
        VerlofkaartReport.Maken(BoekjaarBarEditItem.EditValue, FindWerknemerBarEditItem.EditValue, "Adv").ShowPreview()
    End Sub

    Private Sub AdvPrintBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles AdvPrintBarButtonItem.ItemClick, PrintAdvKaartBarButtonItem.ItemClick
        VerlofkaartReport.Maken(BoekjaarBarEditItem.EditValue, FindWerknemerBarEditItem.EditValue, "Adv").Print()
    End Sub

    Private Sub TotaalPrintVoorbeeldBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles TotaalPrintVoorbeeldBarButtonItem.ItemClick
        ' The totaaloverzicht takes only the boekjaar.
        TotaaloverzichtVakantiedagenReport.Maken(BoekjaarBarEditItem.EditValue).ShowPreview()
    End Sub

    Private Sub TotaalPrintBarButtonItem_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles TotaalPrintBarButtonItem.ItemClick, PrintTotaalBarButtonItem.ItemClick
        TotaaloverzichtVakantiedagenReport.Maken(BoekjaarBarEditItem.EditValue).Print()
    End Sub
End Class
