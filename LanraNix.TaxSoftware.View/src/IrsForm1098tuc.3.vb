' Backs a 1098-T tuition statement editor hosted inside a DataList form. Payer, recipient and tax
' values are read from the first row of the view model's DtFiler and DtTax tables into text boxes
' and check boxes. Clicking payer or recipient fields opens a modal Filer dialog, then reloads the
' view model and the DataList recipient grids. SetViewModel must retrieve data before anything is
' filled, because the fill routines read the tables those retrievals populate. BChange is set back
' to False after each programmatic load.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Partial Public Class IrsForm1098Tuc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on the KeyPress handler can bind to it; it also
    ''' gets a Leave handler in SetEventHandlers but no TextChanged handler.
    ''' </summary>
    Public WithEvents txtAmountsBilled As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Filled once in the Load handler with the software's tax year.
    ''' </summary>
    Public WithEvents lblFormYear As System.Windows.Forms.Label

    Private Sub FillTaxData()
        'Filling tax data
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' The void box is enabled only when a tax row exists. With no row, every field keeps
            ' whatever ResetTaxData left.
            chkIsVoid.Enabled = True

            ' TransId is taken from the ClientId column. Whether it is empty later decides which
            ' DataList grid Recipient_Click works with, and whether unchecking Corrected refills
            ' the fields.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString

            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            chkGraduate.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsGraduate")), CheckState.Checked, CheckState.Unchecked)
            chkBegininJanuary.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsAcademicPeriod")), CheckState.Checked, CheckState.Unchecked)
            chkHalfTime.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsHalfTime")), CheckState.Checked, CheckState.Unchecked)

            ' A DBNull in this column becomes Unchecked instead of being passed to CBool.
            If (TypeOf BaseIrsFormVm.DtTax.Rows(0)("IsSolicitedTIN") Is System.DBNull) Then
                chkIsSsnRecipient.CheckState = System.Windows.Forms.CheckState.Unchecked
            Else
                chkIsSsnRecipient.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsSolicitedTIN")), CheckState.Checked, CheckState.Unchecked)
            End If

            ' Only these five amount columns are loaded from the row; txtAmountsBilled is not
            ' filled here.
            txtQualifiledReceived.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtTuition").ToString)
            txtAdjustmentsYear.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtAdjustments").ToString)
            txtScholarships.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtGrants").ToString)
            txtInsrefund.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtRefund").ToString)
            txtAdjustCsholarships.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtAdjustpriorYear").ToString)

        End If
    End Sub


    ''' <summary>
    ''' Payer data is retrieved first, then the tax row for this recipient, filer and transaction.
    ''' ResetTaxData clears the tax fields before FillData and FillTaxData write, so fields with no
    ''' row stay blank. The ByRef arguments are never reassigned.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)

        Vm.RetrieveTaxData(currentRecipient, filer, trans)

        ResetTaxData()
        'set lastPayerId value
        _payerId = filer
        FillData()
        FillTaxData()
        ' Setting Text and CheckState during the fills raises the TextChanged and CheckedChanged
        ' events wired in SetEventHandlers, so BChange is cleared only after the fills are done.
        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Attached at run time from the Load handler, which is the only caller. Calling it again would
    ''' attach every handler a second time. The void and corrected boxes are left out because they
    ''' have their own Handles subs.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkGraduate.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkBegininJanuary.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkHalfTime.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSsnRecipient.CheckedChanged, AddressOf CheckBox_CheckedChanged

        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtQualifiledReceived.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAdjustmentsYear.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtScholarships.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsrefund.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAdjustCsholarships.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmountsBilled.Leave, AddressOf AmtBox_Leave
        AddHandler txtQualifiledReceived.Leave, AddressOf AmtBox_Leave
        AddHandler txtAdjustmentsYear.Leave, AddressOf AmtBox_Leave
        AddHandler txtScholarships.Leave, AddressOf AmtBox_Leave
        AddHandler txtInsrefund.Leave, AddressOf AmtBox_Leave
        AddHandler txtAdjustCsholarships.Leave, AddressOf AmtBox_Leave
    End Sub


    ''' <summary>
    ''' Digits, backspace and the period pass. Any other key is swallowed by setting Handled. For
    ''' example, typing "1,250.00" leaves "1250.00". The control's own KeyPress is handled as well.
    ''' </summary>
    Private Sub IrsForm1098TUC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtScholarships.KeyPress _
            , MyBase.KeyPress, txtAmountsBilled.KeyPress, txtQualifiledReceived.KeyPress, txtAdjustmentsYear.KeyPress, txtAdjustCsholarships.KeyPress, txtInsrefund.KeyPress

        ' force entry of only numbers

        If Not Char.IsNumber(e.KeyChar) AndAlso Not e.KeyChar = ControlChars.[Back] AndAlso Not e.KeyChar = "."c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Colours are applied, BChange is cleared and then the runtime handlers are attached, so the
    ''' handlers exist before any later fill.
    ''' </summary>
    Private Sub IrsFor1098TUC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(CType(Me, UserControl))
        Style.ChangeControlColors(CType(Me, UserControl))

        BChange = False
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear
    End Sub

    Private Sub Recipient_Click(ByVal sender As Object,
                                ByVal e As System.EventArgs) Handles txtRecipientAddressLine1.Click,
        txtRecipientAddressLine2.Click, txtTaxpayerNo.Click,
        txtRecipientAddressCityStateZip.Click

        Dim objList As Object

        ' The handler expects its parent form to be a DataList, since it reads that form's
        ' recipient grids.
        Dim form As DataList = TryCast(ParentForm, DataList)

        'get row number of selected line (to set it again afterwards)
        If String.IsNullOrEmpty(Vm.TransId) Then

            ' The selected grid row is remembered so it can be reselected after the dialog. With
            ' no TransId, the not-ready grid row goes into _fillNum, or 0 when there is no current
            ' cell. Otherwise the ready grid row goes into _readyFillNum.
            If form.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = form.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            _readyFillNum = form.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If
        ' before entering recipient information, we have to check whether there are recipients in the list
        If (String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text)) Then
            ' An empty last name and an empty city/state/zip line are treated as no recipient
            ' being loaded, so a Filer dialog opens in recipient mode with no recipient and
            ' CheckSave set to "save".
            Dim openForm = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {
                    .CheckSave = "save"
                }
            openForm.txtRecipientNameAlternate.Enabled = False
            openForm.StartPosition = FormStartPosition.CenterParent
            Dim drResult As DialogResult = openForm.ShowDialog
            'If recipients are entered, the screen has to be reset
            If (drResult <> DialogResult.Cancel) Then
                ' Any result other than Cancel rebuilds the parent's recipient lists, clears payer
                ' and recipient fields and disables this control.
                TryCast(Me.ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If
            ' After the dialog closes, CheckSave is switched to "return" before SaveData is called
            ' on the still-undisposed form.
            openForm.CheckSave = "return"
            Dim NO_Info As List(Of String) = openForm.SaveData()
            openForm.Dispose()
            'If recipients are present, the data is send
            If NO_Info.Count = 0 Then
                ' When SaveData returns an empty list and the not-ready grid has rows, row 0 is
                ' selected. Its first cell is used as the recipient ID, the current cell moves to
                ' column 1 of that row, and the recipient is loaded and shown.
                form.CollectingRecipients()
                If form.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    form.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True

                    objList = form.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = CInt(form.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    form.dgvRecipFormsNotReadyForFiling.CurrentCell = form.dgvRecipFormsNotReadyForFiling.Item(1, 0)
                    Vm.RetrieveRecipientData(objList, form.SelectedFiler.Id)
                    FillData()
                    Exit Sub
                End If
            End If
        Else
            ' Open the window with the selected recipient
            Dim NewResp = New LanraNix.TaxSoftware.ViewModel.RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)

            ' For an existing recipient, a fresh RecipientVm built from Vm.RecipientId is edited
            ' in the dialog. The dialog result is ignored, and payer and recipient are reloaded
            ' from the parent filer ID either way.
            Dim OpenForm = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, NewResp, Filer.EntityTypeEnum.F1099Recipient)
            OpenForm.ShowDialog()
            OpenForm.Dispose()
            ' Refresh the data in the screen on return of window
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            'Return button was pressed in opened recipient form
            form.CollectingRecipients()
            ' With a TransId, the ready-grid row saved earlier is reselected in the rebuilt grid,
            ' and the recipient in its first cell is reloaded. Without one, only the selection in
            ' the not-ready grid is restored.
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                form.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                form.dgvRecipFormsReadyForFiling.CurrentCell = form.dgvRecipFormsReadyForFiling.Item(1, _readyFillNum)

                objList = form.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = CInt(form.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                Vm.RetrieveRecipientData(objList, form.SelectedFiler.Id)
                FillData()
                Exit Sub
            Else
                form.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If
    End Sub

    Private Sub Payer_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles txtFilerName.Click, txtFilerAddressLine1.Click, txtFederalNum.Click,
        txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click

        ' A new FilerVm for the current parent filer is edited in a Filer dialog in payer mode.
        Dim myPayer = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim form = New Filer(_currMdiHostVm, myPayer, Nothing, Filer.EntityTypeEnum.FFiler)
        ' Each combo box is bound to Key/Value pairs from the enum descriptions, showing Value and
        ' using Key as the selected value, before GetData is called.
        form.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        form.cboKindOfPayer.DisplayMember = "Value"
        form.cboKindOfPayer.ValueMember = "Key"
        form.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        form.cboKindOfEmployer.DisplayMember = "Value"
        form.cboKindOfEmployer.ValueMember = "Key"

        form.GetData()
        form.StartPosition = FormStartPosition.CenterParent
        form.ShowDialog(Me)
        form.Dispose()
        ' reenter payerid

        If (String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text)) Then
            ' When the recipient first name and city/state/zip line are empty, only the payer is
            ' refreshed and the recipient and tax fields are cleared. Otherwise payer and
            ' recipient are both reloaded and redisplayed.
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If

    End Sub

    ''' <summary>
    ''' Unlike SetViewModel, this retrieves no tax data. It shows the payer, blanks the recipient
    ''' and tax fields and records the filer as _payerId.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)

        FillPayerData()

        ResetOnlyRecipientData()
        ResetTaxData()

        'set lastPayerId value
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Missing CurrRecipientVm, ParentFilerVm, EntityAddress and Phone objects are created before
    ''' assignment, so the property chains below are not Nothing. Only row 0 of DtFiler is read, and
    ''' nothing changes when the table is empty.
    ''' </summary>
    Private Sub FillPayerData()
        'Filling payer data in the screen
        If Vm.CurrRecipientVm Is Nothing Then

            Vm.CurrRecipientVm = New LanraNix.TaxSoftware.ViewModel.RecipientVm()

        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If
            ' CBool on the string form accepts "True" or "False" as well as numeric text.
            Vm.CurrRecipientVm.ParentFilerVm.IsTaxIdSsn = CBool(BaseIrsFormVm.DtFiler.Rows(0)("IsTaxIdSSN").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.BusinessEntityId = CInt(BaseIrsFormVm.DtFiler.Rows(0)("Id").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("Id").ToString)


            ' The tax ID is stored decrypted in the view model and shown as is in txtFederalNum.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = CStr(DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString))
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo()

            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString



            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with one space, so an empty second name leaves a
            ' trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1.ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2.ToString()

            Dim strCountry As String
            ' Any code but "US" in any case, including an empty one, adds a country part. For example,
            ' "City, ST , Country, 12345" instead of "City, ST 12345".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " + Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) + ", "
            Else
                strCountry = ""
            End If
            ' For a US address the line reads like "Austin, TX 78701".
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + " " + strCountry + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number.ToString()

            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString)
        End If

    End Sub

    ''' <summary>
    ''' Clears only the eight recipient text boxes; payer and tax fields are untouched.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        'Reset recipient data
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub

    Private Sub chkIsVoid_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkIsVoid.CheckedChanged
        ' VOID

        If chkIsVoid.Checked Then

            ' Only the checked state acts. Answering Yes deletes the transaction, rebuilds the
            ' parent's recipient lists, clears the tax fields and disables both this control
            ' instance on the parent and the parent's Save button.
            If MsgBox("Are you sure you want to delete this 1098-T transaction?", MsgBoxStyle.YesNo Or
                    MsgBoxStyle.Critical, "1098-T") = MsgBoxResult.Yes Then
                Delete()


                'reload recipients
                Dim parent As DataList = TryCast(ParentForm, DataList)

                parent.CollectingRecipients()

                ResetTaxData()
                BChange = False

                parent.IrsForm1098Tuc1.Enabled = False

                parent.btnSave.Enabled = False
            Else
                ' Unchecking raises CheckedChanged again, but Checked is then False, so no second
                ' prompt appears.
                chkIsVoid.CheckState = CheckState.Unchecked

            End If
        End If
    End Sub

    Private Sub chkIsCorrected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsCorrected.Click
        ' Checking clears the tax fields for correction and then shows a modal message.
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
            Dim showMessage = New CorrectMessage
            showMessage.ShowDialog(Me)
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                ' Refills the tax fields from the DtTax row already loaded, without a new
                ' retrieval.
                FillTaxData()
            End If
            ' FillTaxData sets this box from the row's IsCorrected value, so the box is forced
            ' back to unchecked afterwards.
            chkIsCorrected.Checked = False
        End If
    End Sub


    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            ' On leaving the box, a non-empty account number is reduced to its alphanumeric
            ' characters.
            txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
        End If
    End Sub
End Class
