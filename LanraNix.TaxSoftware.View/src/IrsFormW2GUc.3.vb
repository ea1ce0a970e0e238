' Fills and edits the tax fields of a W-2G form control, and opens the payer and recipient
' editors. SetViewModel and SetNewViewModelByBtn load data through Vm and then copy it into the
' controls. The handlers wired in SetEventHandlers set BChange whenever a field changes, so each
' loader clears BChange only after it has filled the controls. Amount boxes are reformatted when
' they lose focus, and the date box gets a slash added as the user types. Payer and recipient
' clicks open modal Filer dialogs, then reload Vm and refill the controls.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsFormW2GUc
    Inherits UserControl


    ''' <summary>
    ''' Clears the tax fields and leaves chkIsCorrected as it is. Because handlers are attached in
    ''' Load, each assignment here raises TextChanged and sets BChange. Setting SelectedIndex to 0
    ''' needs cboWagerType to hold at least one item.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()

        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAmtReportWinnings.Text = String.Empty
        dptDateWon.Text = String.Empty
        cboWagerType.SelectedIndex = 0
        txtTypeWager.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtTransactionName.Text = String.Empty
        txtRaceName.Text = String.Empty
        txtAmtWagerWinnings.Text = String.Empty
        txtCashierNumber.Text = String.Empty
        txtWindowNumber.Text = String.Empty
        txtFirstId.Text = String.Empty
        txtSecondId.Text = String.Empty
        txtStateName.Text = String.Empty
        txtStateId.Text = String.Empty
        txtStateWinnings.Text = String.Empty
        txtStateTaxWithheld.Text = String.Empty
        txtLocalWinnings.Text = String.Empty
        txtLocalTaxWithheld.Text = String.Empty
        txtLocalName.Text = String.Empty

    End Sub
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click

        ' Opens the instruction file through its shell association. The path is the application
        ' directory, then Vm.StrFolder, then Vm.Fw2GInstruction. Any failure is shown in a message
        ' box instead of being thrown, and the Finally block puts the cursor back.
        Try
            Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.Fw2GInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "W-2G")
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' These three handlers only set BChange; each loader sets it back to False after filling.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    Private Sub ComboBox_SelectedValueChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    ''' <summary>
    ''' Runs when an amount box loses focus. It removes thousands separators and reformats the text,
    ''' passing chkIsCorrected's state as the second FormatNumber argument. For example, "1,250.5"
    ''' reaches FormatNumber as "1250.5". The MaxLength set here only limits later typing.
    ''' </summary>
    Private Sub AmtBox_Leave(ByVal sender As Object, ByVal e As EventArgs)

        Dim ctlName As TextBox, txtAmount As String

        ctlName = sender
        txtAmount = ctlName.Text
        ctlName.MaxLength = 16
        txtAmount = Replace(txtAmount, ",", String.Empty)
        If chkIsCorrected.Checked Then
            ctlName.Text = ValidationList.FormatNumber(txtAmount, True)
        Else
            ctlName.Text = ValidationList.FormatNumber(txtAmount, False)
        End If
    End Sub
    Private Sub FillTaxData()

        ' With no rows, the method returns and leaves every control as it was; otherwise only row
        ' 0 is read.
        If BaseIrsFormVm.DtTax.Rows.Count <= 0 Then Exit Sub

        chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
        chkIsVoid.Enabled = True
        Vm.TransId = BaseIrsFormVm.DtTax.Rows(0).Item("ClientId").ToString
        txtAmtReportWinnings.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtReportWinnings").ToString)

        ' An empty DateWon leaves the date box untouched, which is why callers reset the fields
        ' first. A stored date is shown in the same month/day/year layout that the typing helper
        ' builds.
        If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("DateWon").ToString) Then
            dptDateWon.Text = CDate(BaseIrsFormVm.DtTax.Rows(0).Item("DateWon").ToString).ToString("MM/dd/yyyy")
        End If

        chkIsVoid.CheckState = CheckState.Unchecked
        If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("WagerType").ToString) Then
            ' The stored WagerType is used as a list index here and as plain text below. CInt
            ' needs it to be an integer string within the combo's range.
            cboWagerType.SelectedIndex = CInt(BaseIrsFormVm.DtTax.Rows(0).Item("WagerType").ToString.Trim)
        End If
        txtTypeWager.Text = BaseIrsFormVm.DtTax.Rows(0).Item("WagerType").ToString.Trim
        txtAmtFederalTax.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtFederalTax").ToString)
        txtTransactionName.Text = BaseIrsFormVm.DtTax.Rows(0).Item("TransactionName").ToString.Trim
        txtRaceName.Text = BaseIrsFormVm.DtTax.Rows(0).Item("RaceName").ToString.Trim
        txtAmtWagerWinnings.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtWagerWinnings").ToString)
        txtCashierNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("CashierNumber").ToString.Trim
        txtWindowNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("WindowNumber").ToString.Trim
        txtFirstId.Text = BaseIrsFormVm.DtTax.Rows(0).Item("FirstId").ToString.Trim
        txtSecondId.Text = BaseIrsFormVm.DtTax.Rows(0).Item("SecondId").ToString.Trim
        txtStateName.Text = BaseIrsFormVm.DtTax.Rows(0).Item("StateName").ToString.Trim.ToUpper
        txtStateId.Text = BaseIrsFormVm.DtTax.Rows(0).Item("StateId").ToString.Trim
        txtStateWinnings.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("StateWinnings").ToString)
        txtStateTaxWithheld.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("StateTaxWithheld").ToString)
        txtLocalWinnings.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("LocalWinnings").ToString)
        txtLocalTaxWithheld.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("LocalTaxWithheld").ToString)
        txtLocalName.Text = BaseIrsFormVm.DtTax.Rows(0).Item("LocalName").ToString.Trim
        ' Clears the gray placeholder colour that SetNewViewModelByBtn sets.
        dptDateWon.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Both retrievals must finish before the Fill calls read Vm. BChange is cleared near the end
    ''' because filling the controls raises the change handlers. _payerId keeps the filer that was
    ''' loaded.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)

        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Enabled = True

    End Sub

    ''' <summary>
    ''' Upper-cases the state box on leave, matching the upper-casing FillTaxData applies to the
    ''' stored value.
    ''' </summary>
    Private Sub StateBox_Leave(ByVal sender As Object, ByVal e As EventArgs)

        Dim ctlName As TextBox
        Dim txtAmount As String

        ctlName = sender
        txtAmount = ctlName.Text
        ctlName.Text = UCase(txtAmount)

    End Sub

    ''' <summary>
    ''' Called from Load, so these handlers are added once for each Load. Most fields only set
    ''' BChange. The amount boxes also reformat on Leave, and txtAmtFederalTax uses its own Leave
    ''' handler. dptDateWon's TextChanged also runs the Handles-bound slash helper.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cboWagerType.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler txtTypeWager.TextChanged, AddressOf TextBox_TextChanged
        AddHandler dptDateWon.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtReportWinnings.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtTransactionName.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtRaceName.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtWagerWinnings.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCashierNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtWindowTaxId.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtWindowNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFirstId.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSecondId.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtStateName.Leave, AddressOf StateBox_Leave
        AddHandler txtStateName.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateId.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateWinnings.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtLocalWinnings.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalTaxWithheld.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalName.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtAmtReportWinnings.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFederalTax.Leave, AddressOf AmtBox2_Leave
        AddHandler txtAmtWagerWinnings.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateWinnings.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalWinnings.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalTaxWithheld.Leave, AddressOf AmtBox_Leave
    End Sub

    Private Sub IrsForm1098TUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtLocalTaxWithheld.KeyPress, txtAmtReportWinnings.KeyPress, dptDateWon.KeyPress, txtAmtFederalTax.KeyPress, txtAmtWagerWinnings.KeyPress, txtStateTaxWithheld.KeyPress, txtStateWinnings.KeyPress, txtLocalWinnings.KeyPress, Me.KeyPress
        ' Blocks every key except numeric characters, backspace and the decimal point in the
        ' amount and date boxes and on the control itself. Char.IsNumber accepts all Unicode
        ' numeric characters, not only 0–9. Pasted text is not filtered.
        If Not (Char.IsNumber(e.KeyChar)) AndAlso (e.KeyChar <> vbBack) AndAlso (e.KeyChar <> ("."c)) Then
            e.Handled = True
        End If
    End Sub
    Private Sub IrsFor1098TUC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)

        ' BChange is cleared before the handlers are attached, so the control starts with no
        ' recorded edits.
        BChange = False
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear
    End Sub

    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtWindowTaxId.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click, txtRecipientNameSuffix.Click, txtRecipientAddressLine2.Click, txtRecipientAddressCityStateZip.Click, txtRecipientAddressLine1.Click
        Dim filerUc = TryCast(ParentForm, DataList)
        ' Remembers the grid row to reselect after the grids are rebuilt. With no TransId it uses
        ' the not-ready grid, or row 0 if no cell is current; otherwise it uses the ready grid.
        If (String.IsNullOrEmpty(Vm.TransId)) Then
            If filerUc.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = filerUc.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            _readyFillNum = filerUc.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If
        ' An empty last name and city line count as no recipient loaded, so a new-recipient dialog
        ' opens. Otherwise the current recipient is edited.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then

            Dim recipientFrm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save",
                    .StartPosition = FormStartPosition.CenterParent}

            ' If the dialog was not cancelled, the recipient lists are rebuilt and this control is
            ' reset and disabled.
            If recipientFrm.ShowDialog() <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If
            ' SaveData is called again with CheckSave "return". A count of 0 leads to reloading
            ' the list and loading its first not-ready recipient, with that row's first cell used
            ' as the recipient id.
            recipientFrm.CheckSave = "return"
            Dim saveCount As Integer = recipientFrm.SaveData().Count
            recipientFrm.Dispose()
            If saveCount = 0 Then
                filerUc.CollectingRecipients()
                If filerUc.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    filerUc.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    Dim iD As Object = filerUc.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value

                    Vm.RecipientId = CInt(filerUc.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    filerUc.dgvRecipFormsNotReadyForFiling.CurrentCell = filerUc.dgvRecipFormsNotReadyForFiling(1, 0)

                    Vm.RetrieveRecipientData(CInt(iD), filerUc.SelectedFiler.Id)
                    iD = CInt(iD)
                    FillData()
                    Exit Sub
                End If
            End If

        Else
            Dim recipientDemoData = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim recipientFrm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recipientDemoData, Filer.EntityTypeEnum.F1099Recipient)
            recipientFrm.ShowDialog()
            recipientFrm.Dispose()
            ' After the edit dialog closes, payer and recipient data are reloaded so that changes
            ' made in the dialog appear in the form.
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            filerUc.CollectingRecipients()
            If (Not String.IsNullOrEmpty(Vm.TransId)) Then

                ' CollectingRecipients rebuilds the grids, so the row index saved at the start is
                ' used to reselect the same position. This assumes the row still exists after the
                ' rebuild.
                filerUc.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                filerUc.dgvRecipFormsReadyForFiling.CurrentCell = filerUc.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                Dim iD As Object = filerUc.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value


                Vm.RecipientId = CInt(filerUc.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)

                Vm.RetrieveRecipientData(CInt(iD), filerUc.SelectedFiler.Id)
                iD = CInt(iD)
                FillData()

                Exit Sub
            Else
                filerUc.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If

        End If
    End Sub

    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerName1.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click, txtFilerName2.Click, txtFederalNum.Click
        Dim payer = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim payerFrm As New Filer(_currMdiHostVm, payer, Nothing, Filer.EntityTypeEnum.FFiler)
        ' Both kind combos are bound to Key/Value enum description lists before GetData runs on
        ' the dialog.
        payerFrm.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        payerFrm.cboKindOfPayer.DisplayMember = "Value"
        payerFrm.cboKindOfPayer.ValueMember = "Key"
        payerFrm.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        payerFrm.cboKindOfEmployer.DisplayMember = "Value"
        payerFrm.cboKindOfEmployer.ValueMember = "Key"
        payerFrm.GetData()
        payerFrm.StartPosition = FormStartPosition.CenterParent
        payerFrm.ShowDialog(Me)
        payerFrm.Dispose()
        ' An empty first name and city line count as no recipient, so only the payer is reloaded
        ' and the recipient and tax fields are reset. Otherwise payer and recipient are both
        ' reloaded.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else

            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)

            FillData()
        End If

    End Sub

    Private Sub dptDateWon_KeyUp(sender As Object, e As EventArgs) Handles dptDateWon.TextChanged
        ' _changeCode comes from KeyDown; 8 is Keys.Back. This keeps a slash from being added
        ' again while the user is deleting.
        If (_changeCode = 8) Or (String.IsNullOrEmpty(sender.text)) Then Exit Sub
        dptDateWon.ForeColor = Color.Black
        ' Adds a slash after the month and day digits. "12" becomes "12/", and "12/34" becomes
        ' "12/34/"; "12/3" strips to three digits and is left alone. Setting Text raises this
        ' handler again, and the check for a trailing "/" ends that second pass.
        If (Replace(sender.text, "/", "").Length = 2) Or (Replace(sender.text, "/", "").Length = 4) Then
            If sender.text.Substring(sender.text.Length - 1) <> "/" Then
                sender.Text += "/"
                ' Moves the caret to the end so typing goes on after the added slash.
                sender.SelectionStart = Len(sender.Text)
            End If
        End If

    End Sub

    Private Sub dtpOrigination_KeyDown(sender As Object, e As KeyEventArgs) Handles dptDateWon.KeyDown
        ' Records the last key pressed so the TextChanged handler can tell a Backspace from other
        ' input.
        _changeCode = e.KeyCode
    End Sub

    ''' <summary>
    ''' Prepares a blank form for a new recipient under the given filer. Payer data is loaded and
    ''' filled, and the recipient and tax fields are cleared.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer

        dptDateWon.Text = "MM/DD/YYYY"
        ' This must follow the Text assignment. Setting the placeholder raises the TextChanged
        ' helper, which turns the text black, so gray is applied afterwards.
        dptDateWon.ForeColor = Color.Gray
        BChange = False
        Enabled = True
    End Sub

    Private Sub dtpOrigination_Click(sender As Object, e As EventArgs) Handles dptDateWon.Click
        ' On the first click, the gray placeholder is replaced with an empty black field; any
        ' other text is only turned black.
        If dptDateWon.Text = "MM/DD/YYYY" Then
            dptDateWon.Text = ""
            dptDateWon.ForeColor = Color.Black
        Else
            dptDateWon.ForeColor = Color.Black
        End If
    End Sub


End Class
