' Loads one 1099-G record from the data tables on BaseIrsFormVm into the form's payer block and
' tax boxes, and attaches the shared change, leave and key handlers. Clicking a recipient or payer
' box opens a modal Filer dialog. Afterwards the code reloads payer and recipient data through Vm,
' refills the form and rebuilds the parent DataList grids. _fillNum and _readyFillNum carry the
' selected grid row across that rebuild, and _payerId, set by SetNewViewModelByBtn, scopes the
' state-code lookups. FillPayerData reads BaseIrsFormVm.DtFiler, and SetNewViewModelByBtn calls it
' right after Vm.RetrievePayerData.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099GUc
  Inherits UserControl

#Region "Events"

  ''' <summary>
  ''' Only row 0 of DtTax is read. With an empty table, no box changes and chkIsVoid is not enabled.
  ''' Amounts pass through GetNumEmpty, and state codes are uppercased the same way StateBox_Leave
  ''' does.
  ''' </summary>
  Private Sub FillTaxData()
    If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
      chkIsVoid.Enabled = True
      Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
      chkIsCorrected.CheckState = If(CType(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected"), Boolean), CheckState.Checked, CheckState.Unchecked)
      ' TransId comes from the ClientId column. Recipient_Click treats a non-empty TransId as a
      ' record in the ready-for-filing grid and an empty one as a record in the not-ready grid.
      Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
      ' chkIsVoid_CheckedChanged is bound with Handles, so when this assignment changes the box to
      ' Checked, that handler and its delete prompt run.
      chkIsVoid.CheckState = If(CType(BaseIrsFormVm.DtTax.Rows(0)("IsVoid"), Boolean), CheckState.Checked, CheckState.Unchecked)

      txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString()
      txtAmtUnemployment.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtUnemployment").ToString())
      txtAmtStateRefunds.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtStateRefunds").ToString())
      txtBox2TaxYear.Text = BaseIrsFormVm.DtTax.Rows(0)("Box2TaxYear").ToString()
      txtAmtFederalTax.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtFederalTax").ToString())
      txtAmtRTAA.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtRTAA").ToString())
      txtAmtGrants.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtGrants").ToString())
      txtAmtAgriculture.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtAgriculture").ToString())
      txtAmtMarketGain.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtMarketGain").ToString())
      txtState1.Text = UCase(BaseIrsFormVm.DtTax.Rows(0)("State1").ToString())
      txtState2.Text = UCase(BaseIrsFormVm.DtTax.Rows(0)("State2").ToString())
      txtStateIDNo1.Text = BaseIrsFormVm.DtTax.Rows(0)("StateIDNo1").ToString()
      txtStateIDNo2.Text = BaseIrsFormVm.DtTax.Rows(0)("StateIDNo2").ToString()
      txtStateTaxWithheld1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("StateTaxWithheld1").ToString())
      txtStateTaxWithheld2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("StateTaxWithheld2").ToString())
      chkIsTradeIncome.CheckState = If(CType(BaseIrsFormVm.DtTax.Rows(0)("IsTradeIncome"), Boolean), CheckState.Checked, CheckState.Unchecked)
      chkIsSecondTaxIdNotice.CheckState = If(CType(BaseIrsFormVm.DtTax.Rows(0)("IsSecondTaxIdNoted"), Boolean), CheckState.Checked, CheckState.Unchecked)

    End If
  End Sub

  ''' <summary>
  ''' The TextBox_TextChanged subscriptions for txtAmtFederalTax appear twice (here and below), so
  ''' that handler runs twice for each edit of that box. Calling this method more than once would
  ''' add every handler again. chkIsVoid is not listed because it is bound with Handles.
  ''' </summary>
  Private Sub SetEventHandlers()
    AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
    AddHandler chkIsTradeIncome.CheckedChanged, AddressOf CheckBox_CheckedChanged
    AddHandler chkIsSecondTaxIdNotice.CheckedChanged, AddressOf CheckBox_CheckedChanged

    AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtAmtUnemployment.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtState1.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtState2.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtStateIDNo1.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtStateIDNo2.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtAmtStateRefunds.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtBox2TaxYear.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtAmtRTAA.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtAmtGrants.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtAmtAgriculture.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtAmtMarketGain.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
    AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged

    AddHandler txtState1.Leave, AddressOf StateBox_Leave
    AddHandler txtState2.Leave, AddressOf StateBox_Leave

    AddHandler txtAmtUnemployment.Leave, AddressOf AmtBox_Leave
    AddHandler txtAmtStateRefunds.Leave, AddressOf AmtBox_Leave
    AddHandler txtAmtFederalTax.Leave, AddressOf AmtBox_Leave
    AddHandler txtAmtRTAA.Leave, AddressOf AmtBox_Leave
    AddHandler txtAmtGrants.Leave, AddressOf AmtBox_Leave
    AddHandler txtAmtAgriculture.Leave, AddressOf AmtBox_Leave
    AddHandler txtAmtMarketGain.Leave, AddressOf AmtBox_Leave
    AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
    AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave
  End Sub

  ''' <summary>
  ''' Uppercases the state code when focus leaves the box, for example "ca" becomes "CA".
  ''' </summary>
  Private Sub StateBox_Leave(sender As Object, e As EventArgs)
    Dim txt As TextBox = DirectCast(sender, TextBox)
    Dim y As String = txt.Text
    txt.Text = UCase(y)
  End Sub

  ''' <summary>
  ''' Accepts only characters that Char.IsNumber allows, plus backspace and ".". More than one
  ''' period can still be typed. The two state-tax-withheld boxes are not in the Handles list.
  ''' </summary>
  Private Sub IrsForm1099intUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAmtRTAA.KeyPress, txtAmtAgriculture.KeyPress, txtAmtGrants.KeyPress, txtAmtStateRefunds.KeyPress, txtAmtUnemployment.KeyPress, txtAmtFederalTax.KeyPress, txtAmtMarketGain.KeyPress, Me.KeyPress
    If Not Char.IsNumber(e.KeyChar) AndAlso Not e.KeyChar = ChrW(Keys.Back) AndAlso Not e.KeyChar = "."c Then
      e.Handled = True
    End If
  End Sub

  ''' <summary>
  ''' Bound only to the control's own KeyPress, which the numeric filter also handles. It rejects
  ''' every non-letter, backspace included.
  ''' </summary>
  Private Sub IrsForm1099intUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
    'allows characters only
    If Not Char.IsLetter(e.KeyChar) Then
      e.Handled = True
    End If
  End Sub

  ''' <summary>
  ''' The grid row recorded first is reselected once CollectingRecipients has rebuilt the grids.
  ''' With an empty last name and city/state/zip, a Filer dialog for a new recipient opens;
  ''' otherwise the current recipient is edited.
  ''' </summary>
  Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click, txtRecipientNameSuffix.Click, txtTaxpayerNo.Click, txtRecipientAddressLine2.Click, txtRecipientAddressCityStateZip.Click, txtRecipientAddressLine1.Click, txtCompanyName.Click
    ' TryCast returns Nothing when ParentForm is not a DataList, and every member access on
    ' dataListForm below would then throw.
    Dim dataListForm = TryCast(ParentForm, DataList)
    If String.IsNullOrEmpty(Vm.TransId) Then
      If Not dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
        _fillNum = dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
      Else
        _fillNum = 0
      End If
    Else
      ' Unlike the not-ready branch, there is no Nothing check on CurrentCell here.
      _readyFillNum = dataListForm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
    End If

    If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
      Dim f As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterParent}

      ' If the dialog is not cancelled, the recipient lists are refreshed and the form is reset
      ' and disabled.
      If Not f.ShowDialog() = DialogResult.Cancel Then

        TryCast(ParentForm, DataList).CollectingRecipients()
        ResetPayerAndRecipientData()
        Enabled = False

      End If
      ' Whatever the dialog returned, SaveData runs in "return" mode. A result with Count 0 leads
      ' to loading the first not-ready recipient.
      f.CheckSave = "return"
      Dim saveResult = f.SaveData()
      f.Dispose()

      If saveResult.Count = 0 Then
        dataListForm.CollectingRecipients()
        If dataListForm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
          dataListForm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True

          ' Cell 0 holds the recipient id, read with CInt. CurrentCell is moved to column 1 of row
          ' 0.
          Dim recip = dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
          Vm.RecipientId = CInt(dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
          dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsNotReadyForFiling(1, 0)

          Vm.RetrieveRecipientData(CInt(recip), dataListForm.SelectedFiler.Id)
          recip = CInt(recip)


          FillData()

        End If


      End If

    Else
      ' The Filer dialog gets a RecipientVm built from Vm.RecipientId. Payer and recipient are
      ' reloaded and the form refilled after the dialog closes, however it closed.
      Dim recipVm As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)

      Dim parentFiler As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recipVm, Filer.EntityTypeEnum.F1099Recipient)
      parentFiler.ShowDialog()
      parentFiler.Dispose()

      Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
      Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)

      FillData()
      dataListForm.CollectingRecipients()

      ' _readyFillNum must still be a valid row in the rebuilt ready grid, or Rows(_readyFillNum)
      ' throws. The selected recipient is then reloaded, and the method exits before the not-ready
      ' row is reselected.
      If Not String.IsNullOrEmpty(Vm.TransId) Then
        dataListForm.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
        dataListForm.dgvRecipFormsReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsReadyForFiling(1, _readyFillNum)
        Dim recip = dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
        Vm.RecipientId = CInt(dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)

        Vm.RetrieveRecipientData(CInt(recip), dataListForm.SelectedFiler.Id)
        recip = CInt(recip)

        FillData()
        Exit Sub
      End If
      dataListForm.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True

    End If
  End Sub

  ''' <summary>
  ''' The payer dialog's kind-of-payer and kind-of-employer combos are bound to Key/Value lists of
  ''' enum descriptions before payer.GetData runs.
  ''' </summary>
  Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click, txtFederalNum.Click
    Dim payerVm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)


    Dim payer As New Filer(_currMdiHostVm, payerVm, Nothing, Filer.EntityTypeEnum.FFiler)


    With payer
      .cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
      .cboKindOfPayer.DisplayMember = "Value"
      .cboKindOfPayer.ValueMember = "Key"
      .cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
      .cboKindOfEmployer.DisplayMember = "Value"
      .cboKindOfEmployer.ValueMember = "Key"
    End With

    payer.GetData()


    payer.StartPosition = FormStartPosition.CenterParent
    payer.ShowDialog(Me)
    payer.Dispose()

    ' An empty recipient first name and company name are taken to mean no recipient is loaded, so
    ' the form is reset to the payer alone. Otherwise both records are reloaded.
    If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
      SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
    Else
      Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
      Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
      FillData()
    End If

  End Sub

  ''' <summary>
  ''' filer is passed ByRef but only read. The recipient and tax boxes are cleared, _payerId is set
  ''' for the state-code lookups, BChange is cleared and the control is enabled.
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
  ''' Any missing CurrRecipientVm, ParentFilerVm, EntityAddress and Phone objects are created before
  ''' being assigned. Only row 0 of DtFiler is used, and with an empty table nothing else changes.
  ''' </summary>
  Private Sub FillPayerData()
    If Vm.CurrRecipientVm Is Nothing Then
      Vm.CurrRecipientVm = New RecipientVm()
    End If
    If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
      If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
        Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
      End If

      ' The stored TaxId is passed through DataEncryption.Decrypt before it is shown in
      ' txtFederalNum.
      Vm.CurrRecipientVm.ParentFilerVm.TaxId = CStr(DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString))
      Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
      Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString
      txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
      ' The two name parts are joined with a space, so an empty EntityName2 leaves a trailing
      ' space.
      txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " +
                          Vm.CurrRecipientVm.ParentFilerVm.EntityName2

      If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
        Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo()
      End If
      Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 =
      BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString

      txtFilerAddressLine1.Text =
          Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
      Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 =
      BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString

      txtFilerAddressLine2.Text =
          Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2

      Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City =
      BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString

      Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince =
      BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString

      Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode =
      BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString

      Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode =
      BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString

      ' Any code other than "US" in any case, including an empty one, adds the country name. For
      ' example, City "Austin", state "TX", code "us", postal "78701" gives "Austin, TX 78701".
      ' Code "CA" instead gives "City, ST , " + GetCountry("CA") + ", " + postal.
      Dim country = If(UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US", ", " + Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) + ", ", "")

      txtFilerAddressCityStateZip.Text =
        Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + " " + country + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

      If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
        Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
      End If
      Vm.CurrRecipientVm.ParentFilerVm.Phone.Number =
      BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString

      txtFilerPhone.Text =
        Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

      Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString
      Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString

      ' The Id is overwritten with the filerId column, so later retrievals use the id the table
      ' row holds.
      Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString)


    End If
  End Sub

  ''' <summary>
  ''' Clears the recipient boxes only. The tax boxes are cleared separately by ResetTaxData.
  ''' </summary>
  Private Sub ResetOnlyRecipientData()
    txtRecipientNameFirst.Text = String.Empty
    txtRecipientNameMiddleInitial.Text = String.Empty
    txtRecipientNameLast.Text = String.Empty
    txtRecipientNameSuffix.Text = String.Empty
    txtTaxpayerNo.Text = String.Empty
    txtRecipientAddressLine1.Text = String.Empty
    txtRecipientAddressLine2.Text = String.Empty
    txtRecipientAddressCityStateZip.Text = String.Empty
    txtCompanyName.Text = String.Empty

  End Sub

  ''' <summary>
  ''' Acts only when the box becomes checked. On Yes, the record is deleted, the lists are
  ''' refreshed, the tax boxes are cleared, and both this control and the parent's Save button are
  ''' disabled. On No, unchecking raises this handler again, but Checked is then False, so nothing
  ''' repeats.
  ''' </summary>
  Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
    If chkIsVoid.Checked Then
      If MsgBox("Are you sure you want to delete this 1099-G transaction?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "1099-G") = MsgBoxResult.Yes Then
        Delete()
        Dim parent1 As DataList = TryCast(ParentForm, DataList)
        parent1.CollectingRecipients()
        ResetTaxData()
        BChange = False
        parent1.IrsForm1099Guc1.Enabled = False
        parent1.btnSave.Enabled = False
      Else
        chkIsVoid.CheckState = CheckState.Unchecked
      End If
    End If
  End Sub

  ''' <summary>
  ''' Runs on every key release. A state match for the code and _payerId fills the state ID with the
  ''' first row's trimmed StateID, and a miss leaves the box as it was. The lookup runs twice when
  ''' there is a match.
  ''' </summary>
  Private Sub txtStateCode1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState1.KeyUp
    Dim stateVm As New StateCodeVm
    If stateVm.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
      txtStateIDNo1.Text = stateVm.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString.Trim
    End If
  End Sub

  ''' <summary>
  ''' Same lookup as for the first state line, applied to the second state code and ID boxes.
  ''' </summary>
  Private Sub txtStateCode2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState2.KeyUp
    Dim stateVm As New StateCodeVm
    If stateVm.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
      txtStateIDNo2.Text = stateVm.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString.Trim
    End If
  End Sub

#End Region

End Class
