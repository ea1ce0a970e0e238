' Moves one tax record between the first row of BaseIrsFormVm.DtTax and this control's text boxes
' and check boxes. It also opens Filer dialogs so the payer or recipient can be edited or added.
' SetEventHandlers attaches shared TextChanged, CheckedChanged and Leave handlers. On Leave,
' amount boxes drop their commas and are reformatted, and state boxes are uppercased, while
' KeyPress filters limit which characters can be typed. After a dialog closes, the click handlers
' reload payer and recipient data through Vm and call FillData. They also rebuild and reselect the
' grids of the parent DataList form, using row indexes stored in _fillNum and _readyFillNum.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Ruc
    Inherits UserControl

#Region "1099Items"

#Region "Interface properties"

#End Region

#Region "Private Properties"

#End Region

#Region "Public Functions"

    ''' <summary>
    ''' Shared Leave handler for every amount box wired in SetEventHandlers. When chkIsCorrected is
    ''' checked, every box is formatted with True. Otherwise only the listed box names get True, and
    ''' the rest, such as txtAmtOther, txtAmtToIRR and txtAmtTotalContribution, fall through to
    ''' False.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim tb As TextBox = CType(sender, TextBox)
        Dim tmpStr As String = tb.Text
        ' Setting MaxLength here limits what the user can type on later edits; text already in the
        ' box is not cut to 16 characters.
        tb.MaxLength = 16
        ' Thousands separators are stripped before formatting, so a typed "1,234.56" reaches
        ' FormatNumber as "1234.56".
        tmpStr = Replace(tmpStr, ",", "")
        Dim isCorrected As Boolean = chkIsCorrected.Checked
        If isCorrected Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtAmtGrossDistribution") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtAmtTaxable") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtAmtCapitalGain") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtAmtFederalTax") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtAmtInsurance") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtAmtSecurities") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtStateTaxWithheld1") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtStateTaxWithheld2") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtStateDistribution1") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtStateDistribution2") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtLocalTaxWithheld1") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtLocalTaxWithheld2") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtLocalDistribution1") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        ElseIf (sender.name = "txtLocalDistribution2") Then
            tb.Text = ValidationList.FormatNumber(tmpStr, True)
        Else
            ' Reached only when the form is not marked corrected and the box is not one of the
            ' names above.
            tb.Text = ValidationList.FormatNumber(tmpStr, False)
        End If
    End Sub

    ''' <summary>
    ''' Copies row 0 of DtTax into the controls; any further rows are ignored. With an empty table
    ''' nothing changes, not even chkIsVoid.Enabled. Assigning Text raises TextChanged, so the
    ''' handlers from SetEventHandlers run during the fill if they are already attached.
    ''' </summary>
    Private Sub FillTaxData()
        If (BaseIrsFormVm.DtTax.Rows.Count > 0) Then
            chkIsVoid.Enabled = True
            ' The flag columns must hold values that CBool accepts, because each one is converted
            ' directly into a checked or unchecked state.
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows.Item(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            ' Amount columns go through GetNumEmpty, while identifier, code and percent columns
            ' are only trimmed.
            txtAmtGrossDistribution.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("AmtGrossDistribution").ToString())
            txtAmtTaxable.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("AmtTaxable").ToString())
            ' RecipientId comes from the text of the column, so it must hold an integer string or
            ' CInt throws.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows.Item(0)("RecipientId").ToString())
            ' The ClientId column becomes Vm.TransId; Recipient_Click uses whether TransId is
            ' empty to choose between the ready and not-ready grids.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows.Item(0)("ClientId").ToString()
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows.Item(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows.Item(0)("AccountNumber").ToString().Trim()
            txtAmtCapitalGain.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("AmtCapitalGain").ToString())
            txtAmtFederalTax.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("AmtFederalTax").ToString())
            txtAmtInsurance.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("AmtInsurance").ToString())
            txtAmtSecurities.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("AmtSecurities").ToString())
            txtDistributionCode.Text = BaseIrsFormVm.DtTax.Rows.Item(0)("DistributionCode").ToString().Trim()
            txtAmtOther.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("AmtOther").ToString())
            txtPercentOther.Text = BaseIrsFormVm.DtTax.Rows.Item(0)("PercentOther").ToString().Trim()
            txtYourPercentage.Text = BaseIrsFormVm.DtTax.Rows.Item(0)("YourPercentage").ToString().Trim()
            txtAmtTotalContribution.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("AmtTotalContribution").ToString())
            txtAmtToIRR.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("AmtToIRR").ToString())
            txtFirstYearOfRoth.Text = BaseIrsFormVm.DtTax.Rows.Item(0)("FirstYearOfRoth").ToString().Trim()

            txtStateTaxWithheld1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("StateTaxWithheld1").ToString())
            txtStateTaxWithheld2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("StateTaxWithheld2").ToString())
            txtStateDistribution1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("StateDistribution1").ToString().Trim())
            txtStateDistribution2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("StateDistribution2").ToString().Trim())
            txtStateIdNo1.Text = BaseIrsFormVm.DtTax.Rows.Item(0)("StateIDNo1").ToString().Trim()
            txtStateIdNo2.Text = BaseIrsFormVm.DtTax.Rows.Item(0)("StateIDNo2").ToString().Trim()
            ' State codes are uppercased on load, which matches what StateBox_Leave does after the
            ' user edits them.
            txtState1.Text = BaseIrsFormVm.DtTax.Rows.Item(0)("State1").ToString().Trim().ToUpper()
            txtState2.Text = BaseIrsFormVm.DtTax.Rows.Item(0)("State2").ToString().Trim().ToUpper()
            txtLocalTaxWithheld1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("LocalTaxWithheld1").ToString())
            txtLocalTaxWithheld2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("LocalTaxWithheld2").ToString())
            txtLocal1.Text = BaseIrsFormVm.DtTax.Rows.Item(0)("Local1").ToString().Trim()
            txtLocal2.Text = BaseIrsFormVm.DtTax.Rows.Item(0)("Local2").ToString().Trim()
            txtLocalDistribution1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("LocalDistribution1").ToString().Trim())
            txtLocalDistribution2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("LocalDistribution2").ToString().Trim())
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows.Item(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            chkIsIRASEPSIMPLE.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows.Item(0)("IsIRASEPSIMPLE")), CheckState.Checked, CheckState.Unchecked)
            chkIsTotalDistribution.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows.Item(0)("IsTotalDistribution")), CheckState.Checked, CheckState.Unchecked)
            chkIsNotDetermined.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows.Item(0)("IsNotDetermined")), CheckState.Checked, CheckState.Unchecked)
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows.Item(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            chkIsFATCA.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows.Item(0)("IsFATCA")), CheckState.Checked, CheckState.Unchecked)
            ' The picker's text is replaced only when the column has text; otherwise it keeps its
            ' previous value. A stored value is parsed with CDate and rewritten as a two-digit
            ' month, two-digit day and four-digit year.
            If Not (String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows.Item(0)("PaymentDate").ToString)) Then
                dtpPaymentDate.Text = CDate(BaseIrsFormVm.DtTax.Rows.Item(0)("PaymentDate").ToString).ToString("MM/dd/yyyy")
            End If
            ' The color is reset whether or not a date was loaded.
            dtpPaymentDate.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' AddHandler does not check for an existing subscription, so calling this a second time would
    ''' make every handler run twice per event. Call it once per control instance.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsNotDetermined.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsTotalDistribution.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsIRASEPSIMPLE.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsFATCA.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler dtpPaymentDate.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalDistribution2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalDistribution1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateDistribution1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateDistribution2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocal1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocal2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIdNo2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIdNo1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtYourPercentage.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFirstYearOfRoth.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtTotalContribution.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtToIRR.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtOther.TextChanged, AddressOf TextBox_TextChanged

        ' The distribution code, Roth year, percentage, local name and state ID boxes get only
        ' TextChanged. They are not reformatted on Leave.
        AddHandler txtDistributionCode.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtSecurities.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtInsurance.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtCapitalGain.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtGrossDistribution.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtTaxable.TextChanged, AddressOf TextBox_TextChanged

        ' State boxes get their own Leave handler, which uppercases them instead of number
        ' formatting.
        AddHandler txtState1.Leave, AddressOf StateBox_Leave
        AddHandler txtState2.Leave, AddressOf StateBox_Leave

        ' Every box in this list is formatted by AmtBox_Leave, including the three that always get
        ' False unless the form is marked corrected.
        AddHandler txtAmtTaxable.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtGrossDistribution.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtCapitalGain.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFederalTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtInsurance.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtSecurities.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtOther.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtToIRR.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtTotalContribution.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalDistribution2.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalDistribution1.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalTaxWithheld2.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateDistribution1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateDistribution2.Leave, AddressOf AmtBox_Leave

    End Sub

#End Region
#Region "Private Subs"

    ''' <summary>
    ''' Applies to the control itself and to txtFirstYearOfRoth. Setting Handled drops any key that
    ''' is not a digit, a backspace or a period. Char.IsNumber also accepts numeric characters
    ''' outside plain 0–9.
    ''' </summary>
    Private Sub IrsForm1099RUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress, txtFirstYearOfRoth.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso Not e.KeyChar = Chr(Keys.Back) AndAlso Not e.KeyChar = "."c Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' State boxes accept letters in either case plus backspace; lowercase input is uppercased
    ''' later by StateBox_Leave.
    ''' </summary>
    Private Sub IrsForm1099RUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles txtState2.KeyPress, txtState1.KeyPress
        If Not Char.IsLetter(e.KeyChar) AndAlso Not e.KeyChar = Chr(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' UCase leaves non-letters unchanged, so only the letter case of the typed code changes.
    ''' </summary>
    Private Sub StateBox_Leave(ByVal sender As Object, ByVal e As EventArgs)
        Dim tb As TextBox = CType(sender, TextBox)
        Dim tmpStr As String = tb.Text
        tb.Text = UCase(tmpStr)
    End Sub

    ''' <summary>
    ''' Any click on a recipient field opens the recipient dialog. The dialog opens in add mode when
    ''' both the last name and city/state/zip boxes are empty, and in edit mode otherwise.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles _
          txtCompanyName.Click,
          txtRecipientAddressCityStateZip.Click,
          txtRecipientAddressLine1.Click,
          txtRecipientAddressLine2.Click,
          txtRecipientNameFirst.Click,
          txtRecipientNameLast.Click,
          txtRecipientNameMiddleInitial.Click,
          txtRecipientNameSuffix.Click,
          txtTaxpayerNo.Click

        ' The parent form must be a DataList; otherwise TryCast yields Nothing and the grid access
        ' below throws.
        Dim frmListForms As DataList = TryCast(Me.ParentForm, DataList)

        ' The current grid row is remembered before the dialog runs so the same row can be
        ' reselected after CollectingRecipients rebuilds the lists. With no current cell in the
        ' not-ready grid, row 0 is used.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If (frmListForms.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing) Then
                _fillNum = 0
            Else
                _fillNum = frmListForms.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            ' When TransId is set, the ready-for-filing grid must have a current cell.
            _readyFillNum = frmListForms.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If
        If (String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso
            String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text)) Then
            'New recipient
            Dim frmFiler As Filer =
                    New Filer(_currMdiHostVm,
                Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient)
            ' CheckSave is set to "save" for the duration of the dialog and switched to "return"
            ' once it closes.
            frmFiler.CheckSave = "save"
            frmFiler.StartPosition = FormStartPosition.CenterParent
            Dim dlgResult As DialogResult = frmFiler.ShowDialog()
            If (Not dlgResult = Windows.Forms.DialogResult.Cancel) Then
                TryCast(Me.ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                ' The control stays disabled until SetNewViewModelByBtn sets Enabled back to True.
                Me.Enabled = False
            End If
            Dim saveFn As String = "return"
            frmFiler.CheckSave = saveFn
            ' An empty SaveData after the dialog leads to a reload of the list, and the first
            ' not-ready recipient is then shown.
            If (frmFiler.SaveData.Count = 0) Then
                frmListForms.CollectingRecipients()
                If (frmListForms.dgvRecipFormsNotReadyForFiling.Rows.Count > 0) Then
                    frmListForms.dgvRecipFormsNotReadyForFiling.Rows.Item(0).Selected = True
                    ' The recipient ID is read from column 0 of the selected row. The current cell
                    ' is then moved to column 1 of row 0, so the grid's cursor matches the
                    ' selection.
                    Dim recipientId As Object = frmListForms.dgvRecipFormsNotReadyForFiling.SelectedRows.Item(0).Cells(0).Value
                    Vm.RecipientId = CInt(frmListForms.dgvRecipFormsNotReadyForFiling.SelectedRows.Item(0).Cells(0).Value)
                    frmListForms.dgvRecipFormsNotReadyForFiling.CurrentCell = frmListForms.dgvRecipFormsNotReadyForFiling.Item(1, 0)
                    Vm.RetrieveRecipientData(recipientId, frmListForms.SelectedFiler.Id)
                    FillData()
                End If
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
            ' explicitly.
            frmFiler.Dispose()
        Else
            'Open existing Recipient Screen
            Dim existingRecipientVm As RecipientVm = New RecipientVm(
                    _currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)

            ' Edit mode builds a RecipientVm for the current Vm.RecipientId so the dialog opens on
            ' that recipient.
            Dim frmFiler As Filer =
                   New Filer(_currMdiHostVm,
                Vm.CurrRecipientVm.ParentFilerVm, existingRecipientVm, Filer.EntityTypeEnum.F1099Recipient)
            frmFiler.ShowDialog()
            frmFiler.Dispose()
            ' Fills employer data in case
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)

            ' The recipient is reloaded after the payer so that FillData shows both after any
            ' edits in the dialog.
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            frmListForms.CollectingRecipients()
            ' The stored index must still point at a row after CollectingRecipients rebuilds the
            ' grid, or Rows.Item throws.
            If Not _
            String.IsNullOrEmpty(Vm.TransId) Then
                ' For a ready-for-filing record, the row is reselected and its recipient is loaded
                ' again from column 0, so the form follows that grid row.
                frmListForms.dgvRecipFormsReadyForFiling.Rows.Item(_readyFillNum).Selected = True
                frmListForms.dgvRecipFormsReadyForFiling.CurrentCell =
                frmListForms.dgvRecipFormsReadyForFiling.Item(1, _readyFillNum)
                Dim recipientId As Object = frmListForms.dgvRecipFormsReadyForFiling.SelectedRows.Item(0).Cells(0).Value
                Vm.RecipientId = CInt(frmListForms.dgvRecipFormsReadyForFiling.SelectedRows.Item(0).Cells(0).Value)
                Vm.RetrieveRecipientData(recipientId, frmListForms.SelectedFiler.Id)
                FillData()
            Else
                ' For a record that is not ready, only the grid selection is restored; the form
                ' keeps the data loaded above.
                frmListForms.dgvRecipFormsNotReadyForFiling.Rows.Item(_fillNum).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any click on a payer field opens the Filer dialog on the current recipient's parent filer,
    ''' then refreshes the form from the database.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) _
    Handles txtFederalNum.Click,
          txtFilerAddressCityStateZip.Click,
          txtFilerAddressLine1.Click,
          txtFilerAddressLine2.Click,
          txtFilerName.Click,
          txtFilerPhone.Click
        ' The payer view model is built from the parent filer's Id with an empty string as the
        ' third argument.
        Dim payerVm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim frmFiler As Filer =
                    New Filer(_currMdiHostVm,
                payerVm, Nothing, Filer.EntityTypeEnum.FFiler)
        ' Each combo is bound to a list of enum descriptions, with Value shown to the user and Key
        ' used as the selected value, before GetData fills the dialog.
        frmFiler.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        frmFiler.cboKindOfPayer.DisplayMember = "Value"
        frmFiler.cboKindOfPayer.ValueMember = "Key"
        frmFiler.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        frmFiler.cboKindOfEmployer.DisplayMember = "Value"
        frmFiler.cboKindOfEmployer.ValueMember = "Key"
        frmFiler.GetData()
        frmFiler.StartPosition = FormStartPosition.CenterParent
        frmFiler.ShowDialog(Me)
        ' The modal dialog is disposed explicitly because closing it does not dispose it.
        frmFiler.Dispose()

        'We incorporate this line on the code beacause when we add a new payer after a payer is selected,
        'then the previosly saved data of the selected payer dissapears on the form. Also, the data int eh DB is set to NULL.

        If (String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso
            String.IsNullOrEmpty(txtCompanyName.Text)) Then

            ' With no recipient first name and no company name, the form is reset around the payer
            ' instead of reloading a recipient.
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub

    'This function helps to reset the values of the form with a new intance, triggering by the
    'new payer btn
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)

        ' The payer is loaded first so that FillPayerData shows the payer passed in.
        Vm.RetrievePayerData(filer)

        FillPayerData()

        ' Recipient and tax fields are cleared while the payer fields stay filled.
        ResetOnlyRecipientData()

        ResetTaxData()

        ' filer is ByRef but never assigned, so the caller's variable is left unchanged.
        _payerId = filer

        ' BChange is cleared after the resets, so the blank form does not start out flagged as
        ' changed.
        BChange = False

        ' Undoes the Enabled = False set in Recipient_Click after a new recipient is saved.
        Me.Enabled = True

    End Sub

#End Region

#End Region

End Class
