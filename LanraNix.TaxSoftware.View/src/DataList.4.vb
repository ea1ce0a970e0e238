' This partial form class fills two recipient grids, those not yet ready for filing and those
' ready, for the selected filer and IRS form, and routes per-form actions to the user control for
' that form. On load it positions the window, copies view-model state into the controls and
' selects the current filer in the company combo. CollectingRecipients and CollectingRecipientsVm
' both have _vm fill the grids, then refresh them, clear selection and update the record-count
' panels. The search box drives the filtered variant and then resets the active form control.
' UnsavedPopup and ResetButton both switch on SelectedIrsForm to reach the matching control.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Class DataList
    Inherits Form

    ' View points to ViewModel

    'defined for before leave the module

    ' defined for update form click

    Private Sub DataList_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load

        ' Pins the form to the top-left corner of its container before anything is bound.
        Me.Top = 0
        Me.Left = 0
        Me.BringToFront()


        ' CopyVmToView runs before the grids are deselected, so any selection made while binding
        ' is cleared by the next two lines.
        CopyVmToView()
        ' With no row selected, DgvGetRecipientVm returns -1 until the user picks a recipient.
        dgvRecipFormsNotReadyForFiling.ClearSelection()
        dgvRecipFormsReadyForFiling.ClearSelection()

        gbxRecipients.ForeColor = Color.Blue

        ' A CurrentFilerId of 0 means no filer is current, and the combo keeps whatever
        ' CopyVmToView gave it.
        If CurrentFilerId <> 0 Then
            ' cbInx starts at 0, so when no item matches, the first company is selected and
            ' txtCompList is left unchanged. Example: item Ids 5, 7, 9 with CurrentFilerId 7 give
            ' cbInx 1.
            Dim cbInx As Integer = 0
            ' Each combo item is cast to FilerVm by the loop, so every item must be a FilerVm or
            ' the cast throws.
            For Each itemFiler As FilerVm In cboCompany.Items
                If itemFiler.Id = CurrentFilerId Then
                    cbInx = cboCompany.Items.IndexOf(itemFiler)
                    txtCompList.Text = itemFiler.FullPayerName
                    Exit For
                End If
            Next
            ' Assigning SelectedIndex can raise the combo's selection-changed event, even when the
            ' index is unchanged at 0.
            cboCompany.SelectedIndex = cbInx
        End If

    End Sub

    ''' <summary>
    ''' Refills both grids for the selected filer with no search text, using the filing method from
    ''' GetFillingMethod. Nothing happens when no filer is selected.
    ''' </summary>
    Public Sub CollectingRecipients()
        If Me.SelectedFiler IsNot Nothing Then
            ' The summary forms W3, 1096, W3C, 1094B and 1094C have no not-ready query, so for
            ' them the not-ready grid keeps its current rows.
            If Me.SelectedIrsForm <> IrsFormType._W3 AndAlso Me.SelectedIrsForm <> IrsFormType._1096 AndAlso Me.SelectedIrsForm <> IrsFormType._W3C AndAlso Me.SelectedIrsForm <> IrsFormType._1094B AndAlso Me.SelectedIrsForm <> IrsFormType._1094C Then
                ' Populates datagridview with Recipients that do not have an election for this IrsForm yet.
                _vm.PopulateNotFillRecipients(Me.SelectedFiler.Id, dgvRecipFormsNotReadyForFiling, TopColIndex)
            End If

            ' W-2c and W-3C share the W2C-specific ready query; every other form, summary forms
            ' included, uses the generic one.
            If (SelectedIrsForm = IrsFormType._W2c) Or (SelectedIrsForm = IrsFormType._W3C) Then
                ' Populates datagridview with Recipients that have an election for this IrsForm and has data entered.
                _vm.PopulateW2CFilledRecipients(Me.SelectedFiler.Id, dgvRecipFormsReadyForFiling, GetFillingMethod(), ColName)
            Else
                ' Populates datagridview with Recipients that have an election for this IrsForm and has data entered.
                _vm.PopulateFilledRecipients(Me.SelectedFiler.Id, dgvRecipFormsReadyForFiling, GetFillingMethod(), ColName)
            End If

            ' Grids are refreshed and deselected before SetRecordCount, so the counts reflect the
            ' rows just loaded.
            dgvRecipFormsNotReadyForFiling.Refresh()
            dgvRecipFormsReadyForFiling.Refresh()
            dgvRecipFormsNotReadyForFiling.ClearSelection()
            dgvRecipFormsReadyForFiling.ClearSelection()
            ' Provide the user with information about the current recipient form data for a particular filer.
            _vm.SetRecordCount(dgvRecipFormsNotReadyForFiling, pnlCount1, dgvRecipFormsReadyForFiling, pnlCount2)
        End If
    End Sub
    ''' <summary>
    ''' Filters both grids by hasText. The not-ready query is skipped for W3, 1096, W3C, 1094B and
    ''' 1094C, as in CollectingRecipients.
    ''' </summary>
    Private Sub CollectingRecipientsVm(ByVal hasText As String)
        ' Same flow as CollectingRecipients, but the *Change queries receive hasText, and the
        ' ready queries get no filing method.
        If SelectedFiler IsNot Nothing Then
            ' The non-short-circuit And mixed with AndAlso still yields true only for forms
            ' outside the same five summary types.
            If Not Me.SelectedIrsForm = IrsFormType._W3 And Not Me.SelectedIrsForm = IrsFormType._1096 AndAlso Me.SelectedIrsForm <> IrsFormType._W3C AndAlso Me.SelectedIrsForm <> IrsFormType._1094B AndAlso Me.SelectedIrsForm <> IrsFormType._1094C Then
                _vm.PopulateNotFillRecipientsChange(Me.SelectedFiler.Id, dgvRecipFormsNotReadyForFiling, hasText, TopColIndex)
            End If

            If (SelectedIrsForm = IrsFormType._W2c) Or (SelectedIrsForm = IrsFormType._W3C) Then
                _vm.PopulateFilledW2CRecipientsChange(Me.SelectedFiler.Id, dgvRecipFormsReadyForFiling, hasText, ColName)
            Else
                _vm.PopulateFilledRecipientsChange(Me.SelectedFiler.Id, dgvRecipFormsReadyForFiling, hasText, ColName)
            End If

            dgvRecipFormsNotReadyForFiling.Refresh()
            dgvRecipFormsReadyForFiling.Refresh()
            dgvRecipFormsNotReadyForFiling.ClearSelection()
            dgvRecipFormsReadyForFiling.ClearSelection()
            ' Counts are taken from the filtered grids, so they show only rows matching the search
            ' text.
            _vm.SetRecordCount(dgvRecipFormsNotReadyForFiling, pnlCount1, dgvRecipFormsReadyForFiling, pnlCount2)
        End If

    End Sub

    ''' <summary>
    ''' Each text change re-queries both grids and then clears the active form control, so a
    ''' recipient being edited is unloaded while the list is filtered.
    ''' </summary>
    Private Sub txtSearch_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSearch.TextChanged
        CollectingRecipientsVm(txtSearch.Text)
        ResetButton()
    End Sub
    ''' <summary>
    ''' Returns the Id in cell 0 of SelectedRows(0) converted with CInt, or -1 when no row is
    ''' selected. sender is expected to be a DataGridView.
    ''' </summary>
    Public Function DgvGetRecipientVm(ByVal sender As Object) As Integer
        Dim RecipientId As Integer
        Dim myTag As DataGridView = TryCast(sender, DataGridView)
            If myTag.SelectedRows.Count > 0 Then
                RecipientId = CInt(myTag.SelectedRows(0).Cells(0).Value)
            Else
                RecipientId = -1
            End If
        Return RecipientId
    End Function

    ''' <summary>
    ''' Returns the column-5 value of the selected row as a string. It returns Nothing when sender
    ''' is not a DataGridView or when zero or several rows are selected.
    ''' </summary>
    Private Function dgvClientIdVM(ByVal sender As Object) As String
        Dim myTag As DataGridView = TryCast(sender, DataGridView)
        If myTag Is Nothing Then
            Return Nothing
        End If
        If myTag.SelectedRows.Count <> 1 Then
            Return Nothing
        End If

        Return CStr(myTag.SelectedRows(0).Cells(5).Value)
    End Function

    ''' <summary>
    ''' Declared without a return type, so it returns Object holding an Integer. The value is -1
    ''' when the active control reports no changes, or when SelectedIrsForm has no case here (for
    ''' example W3, 1096 or 1097btc). Otherwise it is the message box's answer.
    ''' </summary>
    Public Function UnsavedPopup()

        Dim IsChanges As Boolean
        Dim result As Integer = -1

        Select Case SelectedIrsForm
            Case IrsFormType._1099misc
                ' Each case asks only the control for the currently selected form; edits in other
                ' form controls are not checked.
                IsChanges = IrsForm1099MiscUc1.Changes()
            Case IrsFormType._W2
                IsChanges = UcIrsFormW2.Changes()
            Case IrsFormType._1098
                IsChanges = IrsForm1098Uc1.Changes()
            Case IrsFormType._3921
                IsChanges = IrsForm3921Uc1.Changes()
            Case IrsFormType._3922
                IsChanges = IrsForm3922Uc1.Changes()
            Case IrsFormType._1098t
                IsChanges = IrsForm1098Tuc1.changes()
            Case IrsFormType._1099int
                IsChanges = IrsForm1099IntUc1.Changes()
            Case IrsFormType._1099oid
                IsChanges = IrsForm1099OidUc1.Changes()
            Case IrsFormType._W2g
                IsChanges = IrsFormW2GUc1.changes()
            Case IrsFormType._W2c
                IsChanges = IrsFormW2Cuc1.Changes()
            Case IrsFormType._5498esa
                IsChanges = IrsForm5498EsaUc1.Changes()
            Case IrsFormType._1098e
                IsChanges = IrsForm1098Euc1.Changes()
            Case IrsFormType._5498sa
                IsChanges = IrsForm5498SaUc1.Changes()
            Case IrsFormType._5498
                IsChanges = IrsForm5498Uc1.Changes()
            Case IrsFormType._1099c
                IsChanges = IrsForm1099Cuc1.Changes()
            Case IrsFormType._1099ltc
                IsChanges = IrsForm1099LtcUc1.Changes()
            Case IrsFormType._1099sa
                IsChanges = IrsForm1099SaUc1.Changes()
            Case IrsFormType._1099cap
                IsChanges = IrsForm1099CapUc1.Changes()
            Case IrsFormType._1099a
                IsChanges = IrsForm1099Auc1.Changes()
            Case IrsFormType._1099q
                IsChanges = IrsForm1099Quc1.Changes()
            Case IrsFormType._1099patr
                IsChanges = IrsForm1099PatrUc1.Changes()
            Case IrsFormType._1099b
                IsChanges = IrsForm1099Buc1.Changes()
            Case IrsFormType._1099div
                IsChanges = IrsForm1099DivUc1.Changes()
            Case IrsFormType._1099s
                IsChanges = IrsForm1099Suc1.Changes()
            Case IrsFormType._1099r
                IsChanges = IrsForm1099Ruc1.Changes()
            Case IrsFormType._1099g
                IsChanges = IrsForm1099Guc1.Changes()
            Case IrsFormType._1095B
                IsChanges = IrsForm1095Buc1.Changes()
            Case IrsFormType._1095C
                IsChanges = IrsForm1095Cuc1.Changes()
            Case IrsFormType._1094B
                IsChanges = IrsForm1094Bvb1.Changes()
            Case IrsFormType._1094C
                IsChanges = IrsForm1094Cuc1.Changes()
        End Select

        ' The prompt uses QueryBuilder.StrDataEditedUpdate as its text, the form's enum
        ' description and Yes and No buttons.
        If IsChanges = True Then
            result = MyMsg.xMsgBox(QueryBuilder.StrDataEditedUpdate, EnumUtil.GetEnumDescription(SelectedIrsForm),
                MyMsg.FlagType.mbQuestion, MyMsg.DefaultButton.mbDefaultButton3, 0, 0, "Yes", "No", Nothing, Nothing, 0)
        End If
        ' Callers must tell -1, meaning no prompt was shown, apart from the message box's own
        ' return codes.
        Return result

    End Function

    ''' <summary>
    ''' Collapses or restores the selector panel. The button text follows the new state: "&lt;--
    ''' Show Selectors" when collapsed and "&lt;-- Hide Selectors" when shown.
    ''' </summary>
    Private Sub btnResizeDisplaySections_Click(sender As Object, e As EventArgs) Handles btnResizeDisplaySections.Click
        splitcontainerMain.Panel1Collapsed = Not splitcontainerMain.Panel1Collapsed
        btnResizeDisplaySections.Text = $"<-- {If(splitcontainerMain.Panel1Collapsed, "Show", "Hide")} Selectors"
    End Sub
    ''' <summary>
    ''' Calls ResetWithoutRecipient on the control for the selected form. W3 and 1096 also make the
    ''' filing-method label and e-file checkbox visible, and 1096 resets no control.
    ''' </summary>
    Private Sub ResetButton()
        Select Case SelectedIrsForm
            Case IrsFormType._1099misc
                IrsForm1099MiscUc1.ResetWithoutRecipient()
            Case IrsFormType._W2
                UcIrsFormW2.ResetWithoutRecipient()
            Case IrsFormType._1098
                IrsForm1098Uc1.ResetWithoutRecipient()
            Case IrsFormType._3921
                IrsForm3921Uc1.ResetWithoutRecipient()
            Case IrsFormType._3922
                IrsForm3922Uc1.ResetWithoutRecipient()
            Case IrsFormType._1098t
                IrsForm1098Tuc1.ResetWithoutRecipient()
            Case IrsFormType._1099int
                IrsForm1099IntUc1.ResetWithoutRecipient()
            Case IrsFormType._1099sa
                IrsForm1099SaUc1.ResetWithoutRecipient()
            Case IrsFormType._1099oid
                IrsForm1099OidUc1.ResetWithoutRecipient()
            Case IrsFormType._1099ltc
                IrsForm1099LtcUc1.ResetWithoutRecipient()
            Case IrsFormType._W2g
                IrsFormW2GUc1.ResetWithoutRecipient()
            Case IrsFormType._W2c
                IrsFormW2Cuc1.ResetWithoutRecipient()
            Case IrsFormType._5498esa
                IrsForm5498EsaUc1.ResetWithoutRecipient()
            Case IrsFormType._5498sa
                IrsForm5498SaUc1.ResetWithoutRecipient()
            Case IrsFormType._5498
                IrsForm5498Uc1.ResetWithoutRecipient()
            Case IrsFormType._1098e
                IrsForm1098Euc1.ResetWithoutRecipient()
            Case IrsFormType._1099c
                IrsForm1099Cuc1.ResetWithoutRecipient()
            Case IrsFormType._1099cap
                IrsForm1099CapUc1.ResetWithoutRecipient()
            Case IrsFormType._1099a
                IrsForm1099Auc1.ResetWithoutRecipient()
            Case IrsFormType._1099q
                IrsForm1099Quc1.ResetWithoutRecipient()
            Case IrsFormType._1099patr
                IrsForm1099PatrUc1.ResetWithoutRecipient()
            Case IrsFormType._1099b
                IrsForm1099Buc1.ResetWithoutRecipient()
            Case IrsFormType._1095B
                IrsForm1095Buc1.ResetWithoutRecipient()
            Case IrsFormType._1099div
                IrsForm1099DivUc1.ResetWithoutRecipient()
            Case IrsFormType._1099s
                IrsForm1099Suc1.ResetWithoutRecipient()
            Case IrsFormType._1099r
                IrsForm1099Ruc1.ResetWithoutRecipient()
            Case IrsFormType._1099g
                IrsForm1099Guc1.ResetWithoutRecipient()
            Case IrsFormType._W3
                UcIrsFormW3.ResetWithoutRecipient()
                lbFilingMethod.Visible = True
                cbGetEfile.Visible = True
            Case IrsFormType._1094C
                IrsForm1094Cuc1.ResetWithoutRecipient()
            Case IrsFormType._1096
                lbFilingMethod.Visible = True
                cbGetEfile.Visible = True
            Case IrsFormType._1095C
                IrsForm1095Cuc1.ResetWithoutRecipient()
            ' These form types match but run nothing. Types with no case at all, such as 1094B and
            ' W3C, also leave every control unchanged.
            Case IrsFormType._1097btc, IrsFormType._1098c, IrsFormType._1098q, IrsFormType._1099k, IrsFormType._1099qa, IrsFormType._5498qa

        End Select
    End Sub

End Class
