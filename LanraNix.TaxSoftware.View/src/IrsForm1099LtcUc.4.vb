' Loads, edits and refreshes one tax form's payer, recipient and tax fields in a user control.
' FillTaxData and FillPayerData copy row 0 of BaseIrsFormVm's DtTax and DtFiler tables into the
' controls, and SetEventHandlers wires those controls to shared change handlers. Clicking any
' payer or recipient field opens a Filer dialog; after it closes, the handlers reload data through
' Vm and refill the control, and the recipient handler also refreshes and reselects rows in the
' parent DataList grids. The certified-date box inserts slashes while the user types, using the
' key code that KeyDown stores in _changeCode for the TextChanged handler that follows.
Imports LanraNix.TaxSoftware.ViewModel
Partial Public Class IrsForm1099LtcUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Copies the first tax row into the controls and does nothing when DtTax is empty, so any
    ''' values already in the controls are left as they are. Each checkbox column is used directly
    ''' as the If condition, so it must hold a value that converts to Boolean.
    ''' </summary>
    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            chkIsVoid.Enabled = True
            chkIsCorrected.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected"), CheckState.Checked, CheckState.Unchecked)
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString
            ' The ClientId column becomes TransId, and Recipient_Click uses it to decide which
            ' DataList grid the current form belongs to.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString().Trim()
            chkIsQualifiedContract.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsQualifiedContract"), CheckState.Checked, CheckState.Unchecked)
            chkIsPerDiem.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsPerDiem"), CheckState.Checked, CheckState.Unchecked)
            chkIsReimbursed.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsReimbursed"), CheckState.Checked, CheckState.Unchecked)
            chkIsChronically.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsChronically"), CheckState.Checked, CheckState.Unchecked)
            chkIsTerminally.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsTerminally"), CheckState.Checked, CheckState.Unchecked)
            txtAmtGrossBenefits.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtGrossBenefits").ToString().Trim)
            txtAmtDeathBenefits.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtDeathBenefits").ToString().Trim)
            txtInsuredTaxId.Text = BaseIrsFormVm.DtTax.Rows(0)("InsuredTaxId").ToString().Trim()
            txtInsuredName1.Text = BaseIrsFormVm.DtTax.Rows(0)("InsuredName1").ToString().Trim()
            txtInsuredName2.Text = BaseIrsFormVm.DtTax.Rows(0)("InsuredName2").ToString().Trim()
            txtInsuredAddress1.Text = BaseIrsFormVm.DtTax.Rows(0)("InsuredAddress1").ToString().Trim()
            txtInsuredCity.Text = BaseIrsFormVm.DtTax.Rows(0)("InsuredCity").ToString().Trim()
            cboInsuredState.SelectedValue = BaseIrsFormVm.DtTax.Rows(0)("InsuredState").ToString().Trim()
            txtInsuredZip.Text = BaseIrsFormVm.DtTax.Rows(0)("InsuredZip").ToString().Trim()
            ' The date is parsed and shown as MM/dd/yyyy only when the column's text is non-empty,
            ' so a null DateCertified leaves the date box unchanged.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("DateCertified").ToString) Then
                DtpCertified.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("DateCertified").ToString).ToString("MM/dd/yyyy")
            End If
            DtpCertified.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Each AddHandler adds another subscription, so this must run once per control instance or
    ''' every event fires its handler several times. The four checkboxes from PerDiem to Terminally
    ''' get two handlers each: the shared change handler and CheckBox3And5_Checked.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsQualifiedContract.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsPerDiem.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsReimbursed.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsChronically.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsTerminally.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' DtpCertified.TextChanged is also handled by dtpOrigination_KeyUp through its Handles
        ' clause, so both handlers run on every date edit.
        AddHandler DtpCertified.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtGrossBenefits.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtDeathBenefits.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsuredTaxId.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsuredName1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsuredName2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsuredAddress1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsuredCity.TextChanged, AddressOf TextBox_TextChanged
        AddHandler cboInsuredState.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler txtInsuredZip.TextChanged, AddressOf TextBox_TextChanged
        AddHandler chkIsPerDiem.CheckedChanged, AddressOf CheckBox3And5_Checked
        AddHandler chkIsReimbursed.CheckedChanged, AddressOf CheckBox3And5_Checked
        AddHandler chkIsChronically.CheckedChanged, AddressOf CheckBox3And5_Checked
        AddHandler chkIsTerminally.CheckedChanged, AddressOf CheckBox3And5_Checked
        AddHandler txtAmtGrossBenefits.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtDeathBenefits.Leave, AddressOf AmtBox_Leave
    End Sub


    Private Sub IrsForm1099intUC_KeyPress(ByVal sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress, txtAmtDeathBenefits.KeyPress, txtAmtGrossBenefits.KeyPress
        ' Only digits, Backspace and the period get through; any other key is swallowed by setting
        ' Handled. Char.IsNumber also accepts non-ASCII numeric characters.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    Private Sub Recipient_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtFederalNum.Click, txtRecipientAddressCityStateZip.Click, txtCompanyName.Click,
        txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtRecipientNameFirst.Click,
        txtRecipientNameLast.Click, txtRecipientNameSuffix.Click, txtRecipientNameMiddleInitial.Click
        ' recipient data
        Dim dataListForm As DataList = TryCast(ParentForm, DataList)
        ' The grid row is recorded before the dialog so the same row can be reselected after
        ' CollectingRecipients rebuilds the lists. An empty TransId means the form is in the
        ' not-ready grid; if that grid has no current cell, _fillNum falls back to row 0.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            _readyFillNum = dataListForm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        ' An empty last name and city/state/zip is treated as "no recipient yet", so a blank Filer
        ' dialog opens in save mode to create one.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            Dim recip As Filer = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterParent}
            If recip.ShowDialog() <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If

            ' This runs whether or not the dialog was cancelled. When SaveData returns nothing,
            ' the list is reloaded and the first not-ready row is loaded into the form.
            recip.CheckSave = "return"
            Dim saveCount As Integer = recip.SaveData().Count
            recip.Dispose()
            If saveCount = 0 Then
                dataListForm.CollectingRecipients()

                If dataListForm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    dataListForm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    Dim recid As Object = dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    ' The current cell is set to column 1 because column 0 holds the recipient id
                    ' read on the previous lines.
                    dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsNotReadyForFiling(1, 0)
                    Vm.RetrieveRecipientData(recid, dataListForm.SelectedFiler.Id)
                    FillData()
                    Exit Sub
                End If
            End If
        Else
            ' With a recipient already shown, the dialog edits that recipient, and afterwards both
            ' payer and recipient data are reread so any edits appear on the form.
            Dim recip As RecipientVm = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim recipient As Filer = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recip, Filer.EntityTypeEnum.F1099Recipient)
            recipient.ShowDialog()
            recipient.Dispose()
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            dataListForm.CollectingRecipients()
            ' For a form with a TransId, the row in the ready grid saved earlier is reselected and
            ' its recipient reloaded. If the grids shrank, that saved index can be out of range.
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                dataListForm.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                dataListForm.dgvRecipFormsReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                Dim recipientid As Object = dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RetrieveRecipientData(recipientid, dataListForm.SelectedFiler.Id)
                FillData()
                Exit Sub
            End If

            dataListForm.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
        End If
    End Sub

    Private Sub Payer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
    txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click, txtTaxpayerNo.Click
        ' Builds a fresh FilerVm for the current payer's Id and opens it in the payer-edit dialog.
        ' Each combo uses Key as its value and Value as its display text, matching the pairs from
        ' GetListEnumDescriptions; both are bound before GetData and ShowDialog run.
        Dim newFilerVm As FilerVm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim payer As Filer = New Filer(_currMdiHostVm, newFilerVm, Nothing, Filer.EntityTypeEnum.FFiler)
        With payer.cboKindOfPayer
            .DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of Enums.KindOfPayerEnum)()
            .DisplayMember = "Value"
            .ValueMember = "Key"
        End With
        With payer.cboKindOfEmployer
            .DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of Enums.KindOfEmployerEnum)()
            .DisplayMember = "Value"
            .ValueMember = "Key"
        End With
        payer.GetData()
        payer.StartPosition = FormStartPosition.CenterParent
        payer.ShowDialog(Me)
        payer.Dispose()
        ' Empty first-name and company fields mean no recipient is loaded, so only the payer is
        ' reloaded and the recipient and tax fields are cleared. Otherwise payer and recipient are
        ' both refetched.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub

    ''' <summary>
    ''' Loads a payer and leaves the form blank for a new recipient: payer fields are filled from
    ''' DtFiler, recipient and tax fields are cleared, and the payer id is stored. BChange is
    ''' cleared after the resets and the control is re-enabled, which undoes Enabled = False set in
    ''' Recipient_Click.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Lazily creates CurrRecipientVm, ParentFilerVm, EntityAddress and Phone before assigning, so
    ''' the copy works on an empty view model. CurrRecipientVm is created even when DtFiler has no
    ''' rows.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If

        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If

            ' The stored TaxId is decrypted before it reaches both the view model and the visible
            ' text box.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = Utilities.DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a space, so an empty EntityName2 leaves a
            ' trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo()
            End If

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            Dim countryName As String

            ' The country name is added only for non-US codes, compared case-insensitively through
            ' UCase. For example, city Austin, state TX, code "us" and zip 78701 gives "Austin, TX
            ' 78701", while a non-US code gives "City, ST, <country>, zip".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                countryName = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                countryName = " "
            End If

            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " &
                                                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & countryName &
                                                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If

            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()
            ' Id is set last, from the filerId column. Payer_Click and SetNewViewModelByBtn later
            ' read it back through ParentFilerVm.Id.
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()
        End If
    End Sub

    ''' <summary>
    ''' Clears only the recipient text boxes; payer and tax fields are left unchanged.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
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

    Private Sub dtpOrigination_KeyUp(ByVal sender As Object, e As EventArgs) Handles DtpCertified.TextChanged
        ' Despite its name, this handler runs on TextChanged. Exiting after Backspace lets the
        ' user delete a slash without it being added straight back; empty text is skipped as well.
        If _changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text) Then Exit Sub

        DtpCertified.ForeColor = Color.Black
        ' A slash is appended once the digits, with slashes removed, reach length 2 or 4. Typing
        ' "12" becomes "12/", and "12/31" becomes "12/31/". The append raises TextChanged again,
        ' but then the text ends in "/", so nothing more is added. The caret is moved to the end
        ' so typing continues after the slash.
        If (Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4) AndAlso sender.text.Substring(sender.text.Length - 1) = "/" = False Then
            sender.Text = sender.Text + "/"
            sender.SelectionStart = Len(sender.Text)
        End If
    End Sub

    ''' <summary>
    ''' KeyDown fires before the text changes, so _changeCode holds the key that the next
    ''' TextChanged call checks for Backspace.
    ''' </summary>
    Private Sub dtpOrigination_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles DtpCertified.KeyDown

        _changeCode = e.KeyCode

    End Sub

End Class
