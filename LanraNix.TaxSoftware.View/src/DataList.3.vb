' Starts a new recipient form entry for the payer chosen in the company combo box. It reads the
' selected recipient from each of the two recipient grids and calls UnsavedPopup. If a row is
' selected only in the ready grid, it may also ask a Yes/No/Cancel question. It then tells the
' user control for the current IRS form type to build a fresh view model, either seeded from an
' existing recipient or from the filer alone. StringUtil.RetVar is shared state that carries the
' prompt answer between these steps. After the view model is set, the grids, search controls and
' Save/Cancel buttons are enabled and Delete is hidden.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.DataGridView
Imports LanraNix.Utilities.DataSet

Partial Friend Class DataList
    Inherits Form

#Region "'Add new recipient'"

    ''' <summary>
    ''' The order of steps matters: payer check, read both grid selections, reset RetVar,
    ''' unsaved-data check, optional prompt, dispatch to the form control, then switch the buttons
    ''' into editing state.
    ''' </summary>
    Private Sub cmdNew_Click(eventSender As Object, eventArgs As EventArgs) _
        Handles cmdNew.Click
        Dim selectedForm As Boolean = _listOfSpecialIrsForms.Contains(SelectedIrsForm)
        ' The enum member name, for example _1099misc, becomes the title of the payer warning
        ' below.
        Dim formName As String = [Enum].GetName(GetType(IrsFormType), SelectedIrsForm)

        ' SelectedIndex -1 means nothing is selected, and index 0 is rejected as well, so the
        ' first list entry never counts as a chosen payer.
        If cboCompany.SelectedIndex <= 0 Then
            MsgBox("Please select a payer/company.", MsgBoxStyle.Exclamation, formName)
            Exit Sub
        End If

        ' The payer's filer id, passed to every view model call below.
        Dim filerId As Integer = SelectedFiler.Id
        ' The code below treats -1 from DgvGetRecipientVm as no recipient selected in that grid,
        ' and this sentinel drives every later branch choice.
        Dim recipIdInNotReady As Integer = DgvGetRecipientVm(dgvRecipFormsNotReadyForFiling)
        Dim recipIdInReady As Integer = DgvGetRecipientVm(dgvRecipFormsReadyForFiling)
        ' Defaults to the not-ready selection and is switched to the ready one only when the
        ' not-ready grid has none and the ready grid has one.
        Dim recpId As Integer = recipIdInNotReady
        ' RetVar is shared and may still hold an answer from an earlier dialog. Clearing it makes
        ' the Yes/No/Cancel tests below react only to a prompt shown during this click.
        StringUtil.RetVar = Nothing

        ' When UnsavedPopup returns 6, no new record is started; instead, focus goes back to the
        ' row that was being worked on.
        If UnsavedPopup() = 6 Then
            Dim row As DataGridViewRow
            ' Searches the ready grid for the row whose column 0 equals _selectedRecipientId and
            ' whose column 5 equals _selectedtransId. If no row matches, the loop ends and the
            ' handler does nothing more, because all remaining work sits in the Else branch.
            For Each row In dgvRecipFormsReadyForFiling.Rows
                If (row.Cells(0).Value = _selectedRecipientId _
                    AndAlso row.Cells(5).Value = _selectedtransId) Then
                    ' Setting CurrentCell selects that row and scrolls it into view. Clearing the
                    ' other grid leaves a single highlighted selection.
                    dgvRecipFormsReadyForFiling.CurrentCell = row.Cells(1)
                    dgvRecipFormsNotReadyForFiling.ClearSelection()
                    Exit Sub
                End If
            Next
        Else
            ' Taken only when the recipient comes from the ready grid alone. Examples: not-ready
            ' id 12 keeps recpId at 12 and skips the prompt; both ids -1 keeps recpId at -1;
            ' not-ready -1 with ready 7 sets recpId to 7.
            If recipIdInNotReady = -1 AndAlso recipIdInReady <> -1 Then
                'Ask if want to edit data
                If Not _listOfSpecialIrsForms.Contains(SelectedIrsForm) Then
                    ' Forms outside _listOfSpecialIrsForms ask whether to use the selected ready
                    ' recipient's data for the new entry. The third button, Cancel, is the
                    ' default, and the answer is stored in RetVar.
                    StringUtil.RetVar = MyMsg.xMsgBox(String.Format(QueryBuilder.StrDataEditedNew, EnumUtil.GetEnumDescription(SelectedIrsForm)),
                                                      EnumUtil.GetEnumDescription(SelectedIrsForm),
                                                      MyMsg.FlagType.mbQuestion,
                                                      MyMsg.DefaultButton.mbDefaultButton3,
                                                      0, 0, "Yes", "No", "Cancel", Nothing, 0)
                End If
                ' Set even for special forms where no prompt was shown, so recpId no longer equals
                ' recipIdInNotReady in that case.
                recpId = recipIdInReady
            End If

            ' Cancel on the prompt leaves both grids and all controls untouched.
            If StringUtil.RetVar = MsgBoxResult.Cancel Then
                Exit Sub
            End If

            ' Both selections are cleared before the new view model is created, so no existing row
            ' appears selected while the new entry is edited.
            dgvRecipFormsNotReadyForFiling.ClearSelection()
            dgvRecipFormsReadyForFiling.ClearSelection()

            ' Every case follows one pattern against its own form user control. Yes calls
            ' SetNewViewModel with the ready recipient id and the filer id. No, or a recpId still
            ' equal to the not-ready id, calls SetNewViewModelByBtn with the filer id alone. A
            ' form type without a case here gets no call.
            Select Case SelectedIrsForm
                Case IrsFormType._1099misc
                    ' Trace: with ready id 7 selected alone and Yes answered, the call is
                    ' SetNewViewModel(7, filerId). With not-ready id 12 selected, RetVar stays
                    ' Nothing and recpId is 12, so the ElseIf branch runs instead.
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099MiscUc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        ' Also reached when neither grid has a selection, because recpId and
                        ' recipIdInNotReady are then both -1.
                        IrsForm1099MiscUc1.SetNewViewModelByBtn(filerId)
                    End If

                ' For a form in _listOfSpecialIrsForms with only a ready row selected, RetVar
                ' stays Nothing and recpId differs from recipIdInNotReady. In that case neither
                ' call runs in any case of this Select.
                Case IrsFormType._W2
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        UcIrsFormW2.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        UcIrsFormW2.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1098
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1098Uc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1098Uc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1098e
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1098Euc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1098Euc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1098t
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1098Tuc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1098Tuc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099a
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099Auc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099Auc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099b
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099Buc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099Buc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099c
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099Cuc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099Cuc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099cap
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099CapUc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099CapUc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099div
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099DivUc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099DivUc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099g
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099Guc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099Guc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099int
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099IntUc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099IntUc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099ltc
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099LtcUc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099LtcUc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099oid
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099OidUc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099OidUc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099patr
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099PatrUc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099PatrUc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099q
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099Quc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099Quc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099r
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099Ruc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099Ruc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099s
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099Suc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099Suc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._1099sa
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1099SaUc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1099SaUc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._3921
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm3921Uc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm3921Uc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._3922
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm3922Uc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm3922Uc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._5498
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm5498Uc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm5498Uc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._5498esa
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm5498EsaUc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm5498EsaUc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._5498sa
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm5498SaUc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm5498SaUc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._W2g
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsFormW2GUc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsFormW2GUc1.SetNewViewModelByBtn(filerId)
                    End If

                Case IrsFormType._W2c
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsFormW2Cuc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsFormW2Cuc1.SetNewViewModelByBtn(filerId)
                    End If

                ' Last case in the Select; there is no Case Else, so unlisted form types fall
                ' straight through to the control updates.
                Case IrsFormType._1095C
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        'create new view model for Uc1
                        IrsForm1095Cuc1.SetNewViewModel(recpId, filerId)

                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse recpId = recipIdInNotReady Then
                        IrsForm1095Cuc1.SetNewViewModelByBtn(filerId)
                    End If
            End Select

            ' These lines run whether or not a view model call was made above, unlocking the
            ' grids, payer list and search for the editing state.
            dgvRecipFormsNotReadyForFiling.Enabled = True
            dgvRecipFormsReadyForFiling.Enabled = True
            cboCompany.Enabled = True

            pnlRecipientSearch.Enabled = True
            cmdSearch.Enabled = True
            ' While a new entry is open, Delete is disabled and hidden and Cancel is shown in its
            ' place; Save and New remain enabled.
            cmdDelete.Enabled = False
            cmdDelete.Visible = False
            CmdCancel.Enabled = True
            CmdCancel.Visible = True
            btnSave.Enabled = True
            cmdNew.Enabled = True
        End If
    End Sub

#End Region

End Class
