' Holds the event wiring and screen logic for a 1099-PATR entry control hosted on a DataList form.
' Keystroke filters and shared TextChanged and Leave handlers guard the amount and text boxes.
' Clicking a payer or recipient box opens a modal Filer dialog, then reloads the view model
' through Vm.RetrievePayerData and Vm.RetrieveRecipientData and redraws the screen with FillData.
' The DataList grids are refreshed and reselected using the row positions kept in _fillNum and
' _readyFillNum. The void and corrected checkboxes clear, delete or restore the tax amounts, and
' BChange is reset whenever the screen is reloaded.
Option Explicit On

Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums

Partial Public Class IrsForm1099PatrUc
    Inherits System.Windows.Forms.UserControl

#Region "Event Handlers"
    ''' <summary>
    ''' Routes every listed box to one shared handler per event kind. Each AddHandler adds another
    ''' subscription, so this must run only once per control instance or each handler would fire
    ''' repeatedly.
    ''' </summary>
    Private Sub SetEventHandlers()
        'checkbox CheckChanged event
        AddHandler Me.chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler Me.chkIsSecondTaxIdNotice.CheckedChanged, AddressOf CheckBox_CheckedChanged

        'textbox Change event
        AddHandler Me.txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged

        AddHandler Me.txtAmtPatronage.TextChanged, AddressOf TextBox_TextChanged
        AddHandler Me.txtAmtNonPatronage.TextChanged, AddressOf TextBox_TextChanged
        AddHandler Me.txtAmtPerUnit.TextChanged, AddressOf TextBox_TextChanged
        AddHandler Me.txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler Me.txtAmtRedemption.TextChanged, AddressOf TextBox_TextChanged
        AddHandler Me.txtAmtInvestment.TextChanged, AddressOf TextBox_TextChanged
        AddHandler Me.txtAmtWorkCredit.TextChanged, AddressOf TextBox_TextChanged
        AddHandler Me.txtAmtDomestic.TextChanged, AddressOf TextBox_TextChanged
        AddHandler Me.txtQualifiedPayments.TextChanged, AddressOf TextBox_TextChanged
        AddHandler Me.txtAmtAdjustment.TextChanged, AddressOf TextBox_TextChanged
        AddHandler Me.txtAmtOtherCredits.TextChanged, AddressOf TextBox_TextChanged
        ' The box 11 description takes TextChanged but no Leave handler, because it holds letters
        ' rather than an amount.
        AddHandler Me.txtOtherCredits.TextChanged, AddressOf TextBox_TextChanged


        AddHandler Me.txtAmtPatronage.Leave, AddressOf AmtBox_Leave
        AddHandler Me.txtAmtNonPatronage.Leave, AddressOf AmtBox_Leave
        AddHandler Me.txtAmtPerUnit.Leave, AddressOf AmtBox_Leave
        AddHandler Me.txtAmtFederalTax.Leave, AddressOf AmtBox_Leave
        AddHandler Me.txtAmtRedemption.Leave, AddressOf AmtBox_Leave
        AddHandler Me.txtAmtInvestment.Leave, AddressOf AmtBox_Leave
        AddHandler Me.txtAmtWorkCredit.Leave, AddressOf AmtBox_Leave
        AddHandler Me.txtAmtDomestic.Leave, AddressOf AmtBox_Leave
        AddHandler Me.txtQualifiedPayments.Leave, AddressOf AmtBox_Leave
        AddHandler Me.txtAmtAdjustment.Leave, AddressOf AmtBox_Leave
        AddHandler Me.txtAmtOtherCredits.Leave, AddressOf AmtBox_Leave

    End Sub

    ''' <summary>
    ''' Filters per keystroke: only digits, Backspace and '.' get through, and any other key is
    ''' swallowed by setting Handled. Keys sent to the control itself are filtered too.
    ''' Char.IsNumber also accepts non-ASCII numeric characters, and the check does not count how
    ''' many periods are typed.
    ''' </summary>
    Private Sub IrsForm1099ptarUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress, txtAmtDomestic.KeyPress, txtAmtAdjustment.KeyPress, txtAmtOtherCredits.KeyPress, txtAmtWorkCredit.KeyPress, txtAmtInvestment.KeyPress, txtAmtRedemption.KeyPress, txtAmtPerUnit.KeyPress, txtAmtNonPatronage.KeyPress, txtAmtPatronage.KeyPress, txtAmtFederalTax.KeyPress, txtQualifiedPayments.KeyPress
        If Not (Char.IsNumber(e.KeyChar)) AndAlso Not (e.KeyChar = ControlChars.Back) AndAlso Not (e.KeyChar = "."c) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The other credits' description (box 11) takes letters, spaces and apostrophes.
    ''' </summary>
    Private Sub IrsForm1099ptarUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles txtOtherCredits.KeyPress
        If Not (Char.IsLetter(e.KeyChar)) AndAlso Not (e.KeyChar = ControlChars.Back) AndAlso Not (e.KeyChar = " "c) AndAlso Not (e.KeyChar = Chr(39)) Then  'Chr(39) = '
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Saves the current grid row, then either creates a new recipient (when the screen has none)
    ''' or edits the loaded one, and finally resyncs the DataList grid and the screen. This relies
    ''' on the parent form being a DataList.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientNameMiddleInitial.Click, txtRecipientAddressCityStateZip.Click, txtRecipientAddressLine2.Click, txtRecipientAddressLine1.Click, txtRecipientNameSuffix.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click, txtFederalNum.Click, txtCompanyName.Click
        Dim dataListForm As DataList = TryCast(Me.ParentForm, DataList)
        ' An empty TransId selects the not-ready grid, and otherwise the ready grid. Each saved
        ' row index falls back to 0 when its grid has no current cell.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            If dataListForm.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then
                _readyFillNum = 0
            Else
                _readyFillNum = dataListForm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
            End If
        End If
        ' An empty last name together with an empty city/state/ZIP line is taken to mean that no
        ' recipient is loaded, so the dialog opens with no RecipientVm and creates one.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            Dim frmRecipientInfo = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient)
            frmRecipientInfo.CheckSave = "save"
            frmRecipientInfo.StartPosition = FormStartPosition.CenterParent
            Dim res As DialogResult = frmRecipientInfo.ShowDialog()

            ' Any result other than Cancel refreshes the recipient lists, clears the payer and
            ' recipient fields and disables this control until a row is chosen again.
            If Not res = DialogResult.Cancel Then
                TryCast(Me.ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If
            ' After the dialog closes, CheckSave is switched from "save" to "return" and SaveData
            ' is called. Only its result count is used here.
            frmRecipientInfo.CheckSave = "return"
            Dim saveCount As Integer = frmRecipientInfo.SaveData().Count
            frmRecipientInfo.Dispose()
            ' With a zero count the first not-ready row is selected and loaded. Column 0 of the
            ' grid is read as the recipient id, cast to Integer for Vm.RecipientId but passed
            ' unconverted to RetrieveRecipientData.
            If saveCount = 0 Then
                dataListForm.CollectingRecipients()
                If dataListForm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    dataListForm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    Dim recipientId = dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = CType(dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value, Integer)
                    dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsNotReadyForFiling(1, 0)
                    Vm.RetrieveRecipientData(recipientId, dataListForm.SelectedFiler.Id)
                    FillData()
                    Return
                End If

            End If
        Else
            ' Edit path: the dialog gets a RecipientVm built for the current Vm.RecipientId.
            ' Afterwards payer and recipient are re-read by id so the screen shows what the dialog
            ' stored.
            Dim recipientVm = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)

            Dim frmRecipientInfo = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recipientVm, Filer.EntityTypeEnum.F1099Recipient)
            frmRecipientInfo.ShowDialog()
            frmRecipientInfo.Dispose()
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            dataListForm.CollectingRecipients()
            ' The row saved at the start is reselected after CollectingRecipients rebuilds the
            ' grids, so the grid must still hold that index. On the ready grid the recipient in
            ' that row is also reloaded and redrawn.
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                dataListForm.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                dataListForm.dgvRecipFormsReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                Dim recipientId = dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = CType(dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value, Integer)
                Vm.RetrieveRecipientData(recipientId, dataListForm.SelectedFiler.Id)
                FillData()
            Else
                dataListForm.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the payer dialog for the current filer id. Both kind lists are bound to enum
    ''' descriptions, shown by Value and keyed by Key, before GetData loads the dialog.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtTaxpayerNo.Click, txtFilerName.Click, txtFilerAddressLine2.Click, txtFilerAddressLine1.Click, txtFilerPhone.Click, txtFilerAddressCityStateZip.Click
        Dim filerVm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)

        Dim frmFiler = New Filer(_currMdiHostVm, filerVm, Nothing, Filer.EntityTypeEnum.FFiler)
        frmFiler.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        frmFiler.cboKindOfPayer.DisplayMember = "Value"
        frmFiler.cboKindOfPayer.ValueMember = "Key"
        frmFiler.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        frmFiler.cboKindOfEmployer.DisplayMember = "Value"
        frmFiler.cboKindOfEmployer.ValueMember = "Key"
        frmFiler.GetData()
        frmFiler.StartPosition = FormStartPosition.CenterParent
        frmFiler.ShowDialog(Me)
        frmFiler.Dispose()
        ' With neither a recipient first name nor a company name, the screen is reset to
        ' payer-only. Otherwise payer and recipient are both reloaded and redrawn.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub
#End Region

#Region "Fill screen with data"

    ''' <summary>
    ''' Loads the payer by id, shows it, and clears the recipient and tax fields. BChange is cleared
    ''' after those resets, so the text changes they cause leave the freshly loaded screen unmarked.
    ''' _payerId records the payer id.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()

        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub
    ''' <summary>
    ''' Copies row 0 of the shared BaseIrsFormVm.DtFiler into the view model and the payer boxes,
    ''' creating any missing view-model objects first. When the table is empty, nothing changes.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            ' The stored tax id is decrypted before it reaches the view model and the screen.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = CType(DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString), String)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId 'EIN or SSN
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            Dim countryVm = ""
            ' The country name is added only when the code is not "US", compared
            ' case-insensitively. For example, City "X", state "Y", postal "Z" gives "X, Y Z" for
            ' "us", and "X, Y , <country name>, Z" for another code.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                countryVm = ", " + Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) + ", "
            Else
                countryVm = ""
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + " " + countryVm + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString
            ' The filer id comes from the row text through CInt, so a non-numeric value throws
            ' here after the other fields are already set.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString)
        End If
    End Sub
#End Region

#Region "Reset Data"

    ''' <summary>
    ''' Clears only the recipient boxes on screen. The view model and the tax amounts are left as
    ''' they are; ResetTaxData handles the amounts.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        'Need to empty the data fields
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtFederalNum.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtCompanyName.Text = String.Empty
    End Sub

#End Region

    ''' <summary>
    ''' Checking the box asks for confirmation. On Yes the transaction is deleted, the lists are
    ''' refreshed, the tax fields are cleared, and both this control and the Save button are
    ''' disabled.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then
            Dim buttonType = MsgBox("Are you sure you want to delete this 1099-PATR transaction?", vbCritical + vbYesNo, "1099-PATR")
            If buttonType = vbYes Then
                Delete()
                Dim dataPointListFrom As DataList = TryCast(Me.ParentForm, DataList)
                dataPointListFrom.CollectingRecipients()
                ResetTaxData()
                BChange = False
                dataPointListFrom.IrsForm1099PatrUc1.Enabled = False
                dataPointListFrom.btnSave.Enabled = False
            Else
                ' Setting CheckState to 0 (Unchecked) raises CheckedChanged again, but with
                ' Checked False, so the prompt is not repeated.
                chkIsVoid.CheckState = 0
            End If
        End If

    End Sub

    Private Sub txtFilerName_TextChanged(sender As Object, e As EventArgs) Handles txtFilerName.TextChanged

    End Sub

    Private Sub txtFederalNum_TextChanged(sender As Object, e As EventArgs) Handles txtFederalNum.TextChanged

    End Sub

    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

    End Sub

    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        'Clean up the account number if some special characters are entered.
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            'Only Alphanumeric characters are allowed.
            txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
        End If
    End Sub

    Private Sub chkIsCorrected_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsCorrected.CheckedChanged


    End Sub

    ''' <summary>
    ''' Runs on Click rather than CheckedChanged, so the CheckState assignment below does not
    ''' re-enter it. Checking clears the tax data for a correction. Unchecking restores the saved
    ''' amounts, but only when a transaction exists.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.CheckState = 0
        End If
    End Sub

    Private Sub txtRecipientNameLast_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameLast.TextChanged

    End Sub

End Class
