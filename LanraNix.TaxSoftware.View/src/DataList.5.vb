' Handles a click in the grid of recipient forms that are not yet ready for filing. When a filer
' with a non-zero Id is selected, the click either returns the grid to the recipient already being
' edited or makes the clicked row the new selection. On a new selection the handler stores the
' recipient and filer ids in fields, sets the edit buttons, and passes both ids to the editor
' control that matches SelectedIrsForm. _selectedRecipientId is read here to restore the old row
' and written here for the new one, so its value carries from one click to the next.
Imports Common = LanraNix.Common
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.View.Forms
Imports LanraNix.TaxSoftware.Enums.Forms1099

Partial Friend Class DataList
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Does nothing when no filer is selected or the filer's Id is 0, so clicks made before a filer
    ''' is chosen change neither the selection nor the editors.
    ''' </summary>
    Private Sub dgvRecipFormsNotReadyForFiling_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRecipFormsNotReadyForFiling.CellClick
        If SelectedFiler IsNot Nothing AndAlso SelectedFiler.Id <> 0 Then
            ' The value returned by UnsavedPopup picks the path: 6 keeps the user on the current
            ' recipient, and any other value lets the click select a new one.
            If UnsavedPopup() = 6 Then
                ' Looks for the row whose first cell holds the previous recipient id and stops at
                ' the first match; if no row matches, no row is changed.
                For Each row As DataGridViewRow In dgvRecipFormsNotReadyForFiling.Rows
                    If row.Cells(0).Value = _selectedRecipientId Then
                        ' Setting the current cell on that row moves focus back to the recipient
                        ' that was already being edited.
                        dgvRecipFormsNotReadyForFiling.CurrentCell = row.Cells(1)
                        Exit For
                    End If
                Next
            Else
                ' Both grids are cleared so that only one recipient, in either list, is selected
                ' at a time.
                dgvRecipFormsReadyForFiling.ClearSelection()
                ' Mono raises CellClick before it selects the clicked row: the row is selected here.
                dgvRecipFormsNotReadyForFiling.ClearSelection()
                ' A RowIndex of -1 means the header was clicked, so no row is selected, but the
                ' recipient lookup below still runs against the sender grid.
                If e.RowIndex >= 0 Then dgvRecipFormsNotReadyForFiling.Rows(e.RowIndex).Selected = True
                ' The id is read from the sender grid after the clicked row is selected, and it is
                ' stored for the restore step above on later clicks.
                _selectedRecipientId = Me.DgvGetRecipientVm(sender)
                If SelectedFiler IsNot Nothing Then CurrentFilerId = SelectedFiler.Id

                ' With a recipient opened from the not-ready list, print and save are enabled,
                ' delete is shown but disabled, and cancel is hidden.
                cmdCompPrint.Enabled = True
                btnSave.Enabled = True
                cmdDelete.Enabled = False
                cmdDelete.Visible = True
                CmdCancel.Enabled = False
                CmdCancel.Visible = False

                ' _1096, _1097btc, _1098c, _1099k and any type not listed load
                ' nothing, so the editor keeps whatever it showed before.
                Select Case SelectedIrsForm
                    ' Each Case Is = compares SelectedIrsForm with one enum value, and the first
                    ' match passes the recipient and filer ids to that form's editor. For example,
                    ' with _1099misc only IrsForm1099MiscUc1 receives the ids.
                    Case Is = IrsFormType._1095B
                        IrsForm1095Buc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1095C
                        IrsForm1095Cuc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1096
                    Case Is = IrsFormType._1097btc
                    Case Is = IrsFormType._1098
                        IrsForm1098Uc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1098c
                    Case Is = IrsFormType._1098e
                        IrsForm1098Euc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1098t
                        IrsForm1098Tuc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099a
                        IrsForm1099Auc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099b
                        IrsForm1099Buc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099c
                        IrsForm1099Cuc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099cap
                        IrsForm1099CapUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099div
                        IrsForm1099DivUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099g
                        IrsForm1099Guc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099int
                        IrsForm1099IntUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099k
                    Case Is = IrsFormType._1099ltc
                        IrsForm1099LtcUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099misc
                        IrsForm1099MiscUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099oid
                        IrsForm1099OidUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099patr
                        IrsForm1099PatrUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099q
                        IrsForm1099Quc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099r
                        IrsForm1099Ruc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099s
                        IrsForm1099Suc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._1099sa
                        IrsForm1099SaUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._3921
                        IrsForm3921Uc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._3922
                        IrsForm3922Uc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._5498
                        IrsForm5498Uc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._5498esa
                        IrsForm5498EsaUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._5498sa
                        IrsForm5498SaUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._W2
                        UcIrsFormW2.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._W2c
                        IrsFormW2Cuc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._W2g
                        IrsFormW2GUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                    Case Is = IrsFormType._W3C
                        ' W3C is the only case that calls SetViewModel instead of SetNewViewModel,
                        ' with the same two ids.
                        IrsFormW3Cuc1.SetViewModel(_selectedRecipientId, CurrentFilerId)
                End Select
            End If
        End If
    End Sub
End Class
