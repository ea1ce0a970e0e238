' Loads a 1099-INT record into the control's boxes and opens dialogs for editing its payer and
' recipient. FillTaxData reads row 0 of the shared BaseIrsFormVm.DtTax table into the tax boxes,
' and FillPayerData reads row 0 of DtFiler into the nested filer view model and the payer boxes.
' SetEventHandlers and the KeyPress handlers decide what may be typed and how text is normalized
' when focus leaves a box. Recipient_Click and Payer_Click show a Filer dialog, reload data
' through Vm, and call FillData again. Recipient_Click also stores grid row indexes in _fillNum
' and _readyFillNum before the dialog so it can reselect the same rows in the parent DataList
' afterwards.
Imports Microsoft.Reporting.WinForms
Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums

''' <summary>
''' 1099-INT View
''' </summary>
Partial Public Class IrsForm1099IntUc
    Inherits System.Windows.Forms.UserControl

    Private Sub FillTaxData()
        ' Only row 0 is read. When DtTax is empty, nothing is assigned and every box keeps its
        ' previous text.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' chkIsVoid is enabled only when a tax row exists. This method never disables it.
            Me.chkIsVoid.Enabled = True
            ' CBool needs a value convertible to Boolean; a DBNull in IsCorrected, IsVoid, IsFATCA
            ' or IsSecondTaxIdNoted makes the conversion throw.
            Me.chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            ' RecipientId must hold integer text, otherwise CInt throws.
            Me.Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            ' A non-empty TransId is what Recipient_Click uses to choose the ready-for-filing grid
            ' over the not-ready grid.
            Me.Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            Me.chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)

            Me.txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString()
            Me.txtPayerRTN.Text = BaseIrsFormVm.DtTax.Rows(0)("PayerRTN").ToString()
            ' Amount columns pass through GetNumEmpty, while free-text columns such as account
            ' number, CUSIP and state IDs are copied as text and, for some, trimmed.
            Me.txtInterestIncome.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("InterestIncome").ToString())
            Me.txtEarlyWithdrawal.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("EarlyWithdrawal").ToString())
            Me.txtUSSavingsAndTreas.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("USSavingsAndTreas").ToString())
            Me.txtFederalIncome.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("FederalIncome").ToString())
            Me.txtInvestment.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("Investment").ToString())
            Me.txtForeignTax.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("ForeignTax").ToString())
            Me.txtForeignOrUSpossession.Text = BaseIrsFormVm.DtTax.Rows(0)("ForeignOrUSpossession").ToString().Trim()
            Me.txtTaxExempt.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("TaxExempt").ToString())
            Me.txtSpecifiedPrivate.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SpecifiedPrivate").ToString())
            Me.txtMarketDiscount.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("MarketDiscount").ToString())
            Me.txtBondPremium.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("BondPremium").ToString())
            Me.txtBondPremiumOnTreasury.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("BondPremiumOnTreasury").ToString())
            Me.txtBondPremiumOnTaxExempt.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("BondPremiumOnTaxExempt").ToString())
            Me.txtTaxExemptAndCUSIPNo.Text = BaseIrsFormVm.DtTax.Rows(0)("TaxExemptAndCUSIPNo").ToString().Trim()
            ' State codes are shown upper-cased, matching what StateBox_Leave applies when focus
            ' leaves the box.
            Me.txtState1.Text = UCase(BaseIrsFormVm.DtTax.Rows(0)("State1").ToString().ToUpper())
            Me.txtState2.Text = UCase(BaseIrsFormVm.DtTax.Rows(0)("State2").ToString().ToUpper())
            Me.txtStateIDNo1.Text = BaseIrsFormVm.DtTax.Rows(0)("StateIDNo1").ToString().Trim()
            Me.txtStateIDNo2.Text = BaseIrsFormVm.DtTax.Rows(0)("StateIDNo2").ToString().Trim()
            Me.txtStateTaxWithheld1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("StateTaxWithheld1").ToString())
            Me.txtStateTaxWithheld2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("StateTaxWithheld2").ToString())
            Me.chkIsFatcaFilingRequirement.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsFATCA")), CheckState.Checked, CheckState.Unchecked)
            Me.chkIsSecondTaxIdNotice.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsSecondTaxIdNoted")), CheckState.Checked, CheckState.Unchecked)
        End If
    End Sub

    'Sets event handlers
    Private Sub SetEventHandlers()

        ' Attach the event handler for check and text fields
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' All three flag check boxes share one change handler. chkIsVoid is not attached here.
        AddHandler chkIsFatcaFilingRequirement.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSecondTaxIdNotice.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' Every text box shares TextBox_TextChanged. AddHandler does not check for an existing
        ' handler, so calling this method a second time makes each handler run twice per event.
        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPayerRTN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtTaxExemptAndCUSIPNo.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIDNo1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIDNo2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInterestIncome.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtEarlyWithdrawal.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtUSSavingsAndTreas.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFederalIncome.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInvestment.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtForeignTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtForeignOrUSpossession.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtTaxExempt.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSpecifiedPrivate.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtMarketDiscount.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtBondPremium.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtBondPremiumOnTreasury.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtBondPremiumOnTaxExempt.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged


        'state box
        AddHandler txtState1.Leave, AddressOf Me.StateBox_Leave
        ' Both state boxes are upper-cased on leave by StateBox_Leave.
        AddHandler txtState2.Leave, AddressOf Me.StateBox_Leave

        'amt
        AddHandler txtInterestIncome.Leave, AddressOf Me.AmtBoxWithZero_Leave
        AddHandler txtEarlyWithdrawal.Leave, AddressOf Me.AmtBox_Leave
        AddHandler txtUSSavingsAndTreas.Leave, AddressOf Me.AmtBoxWithZero_Leave
        AddHandler txtFederalIncome.Leave, AddressOf Me.AmtBox_Leave
        AddHandler txtInvestment.Leave, AddressOf Me.AmtBox_Leave
        AddHandler txtForeignTax.Leave, AddressOf Me.AmtBox_Leave
        AddHandler txtTaxExempt.Leave, AddressOf Me.AmtBoxWithZero_Leave
        AddHandler txtSpecifiedPrivate.Leave, AddressOf Me.AmtBox_Leave
        AddHandler txtMarketDiscount.Leave, AddressOf Me.AmtBoxWithZero_Leave
        AddHandler txtBondPremium.Leave, AddressOf Me.AmtBoxWithZero_Leave
        AddHandler txtBondPremiumOnTreasury.Leave, AddressOf Me.AmtBox_Leave
        AddHandler txtBondPremiumOnTaxExempt.Leave, AddressOf Me.AmtBoxWithZero_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf Me.AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf Me.AmtBox_Leave


        'alphanumeric
        AddHandler txtAccountNumber.Leave, AddressOf Me.AlphaNumeric_Leave

    End Sub

    Private Sub StateBox_Leave(ByVal sender As Object, ByVal e As EventArgs)
        Dim textbox As TextBox
        ' DirectCast throws unless sender is a TextBox, so this handler suits only text boxes.
        ' Example: "ny" becomes "NY" when the user tabs out.
        textbox = DirectCast(sender, TextBox)

        Dim strText As String
        strText = textbox.Text
        textbox.Text = UCase(strText)
    End Sub

    'numeric, with decimal, without commas -- back space should work
    Private Sub IrsForm1099intUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFederalIncome.KeyPress,
        txtInterestIncome.KeyPress,
        txtUSSavingsAndTreas.KeyPress,
        txtEarlyWithdrawal.KeyPress,
        txtInvestment.KeyPress,
        txtForeignTax.KeyPress,
        txtSpecifiedPrivate.KeyPress,
        txtTaxExempt.KeyPress,
        txtBondPremium.KeyPress,
        txtMarketDiscount.KeyPress,
        txtBondPremiumOnTaxExempt.KeyPress,
        txtBondPremiumOnTreasury.KeyPress,
        Me.KeyPress
        ' A key is rejected by setting Handled when it is not a numeric char, backspace or period.
        ' Only single key strokes are checked, so pasted text and repeated periods such as "1.2.3"
        ' still get in. The state-withheld boxes are not in the Handles list. For keys raised on
        ' the control itself, both this filter and the letters filter run, and since neither
        ' clears Handled, only backspace survives both.
        If (Not Char.IsNumber(e.KeyChar)) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    'letters only
    Private Sub IrsForm1099intUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles txtForeignOrUSpossession.KeyPress,
        Me.KeyPress
        ' Allows letters, backspace, space and apostrophe. Digits typed into the foreign country
        ' box are dropped.
        If (Not Char.IsLetter(e.KeyChar)) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> " "c AndAlso e.KeyChar <> "'"c Then
            e.Handled = True
        End If
    End Sub

    Private Sub Recipient_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtRecipientAddressLine1.Click,
        txtRecipientAddressLine2.Click,
        txtRecipientAddressCityStateZip.Click,
        txtFederalNum.Click,
        txtRecipientNameSuffix.Click,
        txtRecipientNameFirst.Click,
        txtRecipientNameLast.Click,
        txtRecipientNameMiddleInitial.Click,
        txtCompanyName.Click
        Dim bep As DataList
        ' TryCast yields Nothing when the parent form is not a DataList, and bep is used below
        ' without a check. So this handler requires a DataList parent.
        bep = TryCast(Me.ParentForm, DataList)
        ' No TransId means an unsaved form, so its row index is recorded from the not-ready grid,
        ' with 0 used when no cell is current. Otherwise the ready grid's current row is recorded,
        ' and that grid must have a current cell.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If bep.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = bep.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If

        Else
            _readyFillNum = bep.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        ' Empty last name and city/state/zip boxes together mean no recipient is shown, which
        ' opens the add dialog. Any other state opens the edit dialog for Vm.RecipientId.
        If String.IsNullOrEmpty(Me.txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(Me.txtRecipientAddressCityStateZip.Text) Then
            'click to add recipient
            Dim filrec As New Filer(_currMdiHostVm, Me.Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {
                .CheckSave = "save",
                .StartPosition = System.Windows.Forms.FormStartPosition.CenterParent}
            ' Any result except Cancel refreshes the parent's recipient lists, clears the form and
            ' disables this control. SetNewViewModelByBtn is what sets Enabled back to True.
            If filrec.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                Dim blist As DataList
                blist = TryCast(Me.ParentForm, DataList)
                blist.CollectingRecipients()
                ResetPayerAndRecipientData()

                Me.Enabled = False
            End If
            ' After the dialog closes, it is switched to "return" mode and SaveData is called on
            ' it. Only when that returns an empty collection is the first not-ready recipient
            ' loaded. SaveData must run before the Dispose call below.
            filrec.CheckSave = "return"
            If filrec.SaveData().Count = 0 Then
                bep.CollectingRecipients()
                If bep.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    ' Row 0 is selected, its first cell supplies the recipient id, and the current
                    ' cell is moved to column 1 of that row before the recipient is loaded and the
                    ' form refilled.
                    bep.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    Dim rows As Object = bep.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Me.Vm.RecipientId = CInt(bep.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    bep.dgvRecipFormsNotReadyForFiling.CurrentCell = bep.dgvRecipFormsNotReadyForFiling(1, 0)
                    Me.Vm.RetrieveRecipientData(rows, bep.SelectedFiler.Id)

                    FillData()
                End If
            End If
            filrec.Dispose()
        Else
            'click to edit recipient
            Dim recip As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim filrec As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recip, Filer.EntityTypeEnum.F1099Recipient)
            filrec.ShowDialog()
            filrec.Dispose()
            Me.Vm.RetrievePayerData(Me.Vm.CurrRecipientVm.ParentFilerVm.Id)
            Me.Vm.RetrieveRecipientData(Me.Vm.CurrRecipientVm.Id, Me.Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            ' The grids are rebuilt, then selection is restored from the saved index. This assumes
            ' the grid still has that many rows. Example: with _readyFillNum = 3, row 3 is
            ' reselected and its first-cell id is reloaded into the form.
            bep.CollectingRecipients()
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                bep.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                bep.dgvRecipFormsReadyForFiling.CurrentCell = bep.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                Dim rows2 As Object = bep.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Me.Vm.RecipientId = CInt(bep.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                Me.Vm.RetrieveRecipientData(rows2, bep.SelectedFiler.Id)

                FillData()
            Else
                bep.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If

        End If
    End Sub

    Private Sub Payer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtTaxpayerNo.Click,
        txtFilerName.Click,
        txtFilerAddressLine1.Click,
        txtFilerAddressLine2.Click,
        txtFilerAddressCityStateZip.Click,
        txtFilerPhone.Click

        ' The payer dialog is built from the recipient's parent filer id. Both combo boxes are
        ' bound to Key/Value enum description lists before GetData is called on the form.
        Dim payerVm = New FilerVm(_currMdiHostVm, Me.Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim filerForm = New Filer(_currMdiHostVm, payerVm, Nothing, Filer.EntityTypeEnum.FFiler)
        With filerForm.cboKindOfPayer
            .DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
            .DisplayMember = "Value"
            .ValueMember = "Key"
        End With
        With filerForm.cboKindOfEmployer
            .DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
            .DisplayMember = "Value"
            .ValueMember = "Key"
        End With
        filerForm.GetData()
        filerForm.StartPosition = FormStartPosition.CenterParent
        filerForm.ShowDialog(Me)
        filerForm.Dispose()

        ' With no first name or company name shown, there is no recipient to reload. So only the
        ' payer is refreshed, and the recipient and tax boxes are cleared through
        ' SetNewViewModelByBtn.
        If String.IsNullOrEmpty(Me.txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(Me.txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Return
        End If
        Me.Vm.RetrievePayerData(Me.Vm.CurrRecipientVm.ParentFilerVm.Id)
        Me.Vm.RetrieveRecipientData(Me.Vm.CurrRecipientVm.Id, Me.Vm.CurrRecipientVm.ParentFilerVm.Id)
        FillData()

    End Sub

    'if filer saved/edited.
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)

        ' Order: load the payer, show it, clear the recipient and tax boxes, remember the payer
        ' id, then clear BChange after the resets and re-enable the control. The ByRef parameter
        ' is never assigned, so the caller's variable is unchanged.
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    Private Sub FillPayerData()

        ' Missing nested objects (recipient, filer, address, phone) are created before assignment,
        ' so the property sets below never hit Nothing.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If

            ' The tax id is stored and shown in decrypted form.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = CStr(DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString()))
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            Me.txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two entity names are joined with one space. An empty second name leaves a
            ' trailing space, for example "A" and "" give "A ".
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            Me.txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            Me.txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()

            Dim ctryname = ""
            ' The comparison upper-cases the country code, so "us" and "US" both skip the country.
            ' Example: "City", "ST", "US", "12345" gives "City, ST 12345". Any other code gives
            ' "City, ST , <country name>, 12345".
            If UCase(Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                ctryname = ", " & Vm.GetCountry(Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                ctryname = ""
            End If

            Me.txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + " " + ctryname + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            Me.txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()
            ' The filer id comes from the filerId column and must be integer text, or CInt throws.
            Me.Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
        End If
    End Sub

End Class
