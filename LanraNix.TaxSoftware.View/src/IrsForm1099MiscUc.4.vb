' Backs a user control for editing one 1099-MISC record: it clears or fills the amount, checkbox
' and state boxes, tracks edits through a BChange dirty flag, and reformats amount boxes when
' focus leaves them. Stored values come from the first row of BaseIrsFormVm.DtTax, and FillTaxData
' copies its ClientId into Vm.TransId. A non-empty Vm.TransId marks the form as holding a saved
' transaction, and it decides which DataList grid is used and whether unchecking Corrected reloads
' the stored values. Clicking payer or recipient boxes opens Filer dialogs, then reloads the view
' model and redraws. Dirty tracking and amount formatting only work after SetEventHandlers has
' run.
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms


Partial Public Class IrsForm1099MiscUc
    Inherits UserControl

#Region "Private Methods"

    ''' <summary>
    ''' Clears every tax field and flag, disables Void, and empties Vm.TransId, so later code treats
    ''' the form as having no saved transaction. Payer and recipient boxes are not touched.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
        txtRents.Text = String.Empty
        txtRoyalties.Text = String.Empty
        txtOtherIncome.Text = String.Empty
        txtFederalTaxWithheld.Text = String.Empty
        txtFishingBoatProceeds.Text = String.Empty
        txtPmtMedicalAndHealthCare.Text = String.Empty
        txtNonEmployeeCompensation.Text = String.Empty
        txtPmtSubstituteInLieuOfDivOrInt.Text = String.Empty
        chkHasPayerMadeDirectSalesGt5000.CheckState = CheckState.Unchecked
        txtCropInsuranceProceeds.Text = String.Empty
        txtPmtExcessGoldenParachute.Text = String.Empty
        txtPmtGrossProceedsToAttorney.Text = String.Empty
        txtSection409ADeferrals.Text = String.Empty
        txtSection409AIncome.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        txtStateCode1.Text = String.Empty
        txtStateCode2.Text = String.Empty
        txtStateId1.Text = String.Empty
        txtStateId2.Text = String.Empty
        txtStateIncome1.Text = String.Empty
        txtStateIncome2.Text = String.Empty
        lblClientId.Text = String.Empty
        Vm.TransId = String.Empty
    End Sub
    ''' <summary>
    ''' Clears the same boxes as ResetTaxData but keeps the Corrected state, the account number, the
    ''' client id label and Vm.TransId. A correction therefore starts with blank amounts but stays
    ''' linked to the existing transaction, and unchecking Corrected can reload it through
    ''' FillTaxData.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
        txtRents.Text = String.Empty
        txtRoyalties.Text = String.Empty
        txtOtherIncome.Text = String.Empty
        txtFederalTaxWithheld.Text = String.Empty
        txtFishingBoatProceeds.Text = String.Empty
        txtPmtMedicalAndHealthCare.Text = String.Empty
        txtNonEmployeeCompensation.Text = String.Empty
        txtPmtSubstituteInLieuOfDivOrInt.Text = String.Empty
        chkHasPayerMadeDirectSalesGt5000.CheckState = CheckState.Unchecked
        txtCropInsuranceProceeds.Text = String.Empty
        txtPmtExcessGoldenParachute.Text = String.Empty
        txtPmtGrossProceedsToAttorney.Text = String.Empty
        txtSection409ADeferrals.Text = String.Empty
        txtSection409AIncome.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        txtStateCode1.Text = String.Empty
        txtStateCode2.Text = String.Empty
        txtStateId1.Text = String.Empty
        txtStateId2.Text = String.Empty
        txtStateIncome1.Text = String.Empty
        txtStateIncome2.Text = String.Empty
    End Sub

    Private Sub lblInstruction_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblInstruction.Click
        Try
            ' The path is built from the application folder, Vm.StrFolder and
            ' Vm.F1099MiscInstruction, then opened through its shell association.
            Process.Start($"{My.Application.Info.DirectoryPath}\{Vm.StrFolder}\{Vm.F1099MiscInstruction}")
        Catch ex As Exception
            ' A missing file or missing associated program is reported in a message box instead of
            ' propagating.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1099-MISC")
        Finally
            ' Runs whether or not the launch succeeded, so the cursor is always restored.
            Cursor = Cursors.Default
        End Try
    End Sub

#Region "SetDirty"

    ''' <summary>
    ''' Also fires on programmatic changes, such as fills and resets. That is why
    ''' ResetWithoutRecipient and the void path clear BChange after resetting.
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BChange = True
    End Sub
    ''' <summary>
    ''' Only the four checkboxes wired in SetEventHandlers use this handler. Void is not
    ''' dirty-tracked.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BChange = True
    End Sub

#End Region

#Region "Amount format"
    ''' <summary>
    ''' Strips thousands separators, then rewrites the box through ValidationList.FormatNumber. The
    ''' second argument is the Corrected state, so the same input can format differently on a
    ''' corrected form.
    ''' </summary>
    Private Sub AmtBox_Leave(ByVal sender As Object, ByVal e As EventArgs)
        Dim senderText As TextBox = DirectCast(sender, TextBox)
        Dim formattedBillAmount As String = senderText.Text
        ' MaxLength limits later typing only. It does not cut text that is assigned in code.
        senderText.MaxLength = 16
        ' For example, "1,234.5" becomes "1234.5" before it is formatted.
        formattedBillAmount = Replace(formattedBillAmount, ",", String.Empty)
        If chkIsCorrected.Checked Then
            senderText.Text = ValidationList.FormatNumber(formattedBillAmount, True)
        Else
            senderText.Text = ValidationList.FormatNumber(formattedBillAmount, False)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Each call adds another subscription to every event, so this must run once per control
    ''' instance. Otherwise the handlers fire repeatedly.
    ''' </summary>
    Private Sub SetEventHandlers()
        'checkbox
        AddHandler chkHasPayerMadeDirectSalesGt5000.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsFatcaFilingRequirement.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSecondTaxIdNotice.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' Toggling Corrected also counts as an unsaved edit.
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged

        'textbox
        AddHandler txtRents.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtRoyalties.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherIncome.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFederalTaxWithheld.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFishingBoatProceeds.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPmtMedicalAndHealthCare.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtNonEmployeeCompensation.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPmtSubstituteInLieuOfDivOrInt.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCropInsuranceProceeds.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPmtExcessGoldenParachute.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPmtGrossProceedsToAttorney.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSection409ADeferrals.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSection409AIncome.TextChanged, AddressOf TextBox_TextChanged

        ' The state tax and state income boxes are dirty-tracked. The state code and state id
        ' boxes are not.
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtStateIncome1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIncome2.TextChanged, AddressOf TextBox_TextChanged

        ' State code 1 also has the Handles-bound txtStateCode1_Leave, so leaving that box runs
        ' both handlers.
        AddHandler txtStateCode1.Leave, AddressOf StateBox_Leave
        AddHandler txtStateCode2.Leave, AddressOf StateBox_Leave

        'numbers 
        AddHandler txtRents.Leave, AddressOf AmtBox_Leave
        AddHandler txtRoyalties.Leave, AddressOf AmtBox_Leave
        AddHandler txtOtherIncome.Leave, AddressOf AmtBox_Leave
        AddHandler txtFederalTaxWithheld.Leave, AddressOf AmtBox_Leave
        AddHandler txtFishingBoatProceeds.Leave, AddressOf AmtBox_Leave
        AddHandler txtPmtMedicalAndHealthCare.Leave, AddressOf AmtBox_Leave
        AddHandler txtNonEmployeeCompensation.Leave, AddressOf AmtBox_Leave
        AddHandler txtPmtSubstituteInLieuOfDivOrInt.Leave, AddressOf AmtBox_Leave
        AddHandler txtCropInsuranceProceeds.Leave, AddressOf AmtBox_Leave
        AddHandler txtPmtExcessGoldenParachute.Leave, AddressOf AmtBox_Leave
        AddHandler txtPmtGrossProceedsToAttorney.Leave, AddressOf AmtBox_Leave
        AddHandler txtSection409ADeferrals.Leave, AddressOf AmtBox_Leave
        AddHandler txtSection409AIncome.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncome1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncome2.Leave, AddressOf AmtBox_Leave

    End Sub

#Region "Public Methods"
    ''' <summary>
    ''' Turns a stored number into display text. Empty input, including DBNull.ToString, gives "".
    ''' Otherwise commas are removed, the text is parsed with CDec, and it is formatted with
    ''' grouping and two decimals, so "1234.5" gives "1,234.50" and "0" gives "0.00" under an en-US
    ''' culture. Non-numeric text makes CDec throw InvalidCastException.
    ''' </summary>
    Public Function GetNumEmpty(ByVal dbDataNum As String) As String
        Dim result As String
        If String.IsNullOrEmpty(dbDataNum) Then
            result = ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            result = CDec(dbDataNum).ToString("#,###,###,##0.00")
        End If
        Return result
    End Function
    ''' <summary>
    ''' Reads only row 0 of DtTax. When the table is empty nothing changes, and Void stays as it
    ''' was. Boolean columns go through CBool, so a DBNull in IsCorrected, IsFATCA,
    ''' IsSecondTaxIdNoted or IsSoldResaleProducts5000Plus throws InvalidCastException.
    ''' </summary>
    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' Void is enabled only when a stored row exists, because there is nothing to delete
            ' otherwise.
            chkIsVoid.Enabled = True
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AccountNumber").ToString.Trim
            chkIsFatcaFilingRequirement.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsFATCA")), CheckState.Checked, CheckState.Unchecked)
            chkIsSecondTaxIdNotice.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsSecondTaxIdNoted")), CheckState.Checked, CheckState.Unchecked)
            txtRents.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtRent").ToString)
            txtRoyalties.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtRoyalties").ToString)
            txtOtherIncome.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtOtherIncome").ToString)
            txtFederalTaxWithheld.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtFederalIncomeTaxWithheld").ToString)
            txtFishingBoatProceeds.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtFishingBoatProceeds").ToString)
            txtPmtMedicalAndHealthCare.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtMedicalPayments").ToString)
            txtNonEmployeeCompensation.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtNonEeCompensation").ToString)
            txtPmtSubstituteInLieuOfDivOrInt.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtSubstitutePayInLieuDivOrInt").ToString)
            chkHasPayerMadeDirectSalesGt5000.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsSoldResaleProducts5000Plus")), CheckState.Checked, CheckState.Unchecked)
            txtCropInsuranceProceeds.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtCropInsuranceProceeds").ToString)
            txtPmtExcessGoldenParachute.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtExcessGoldParachutePmt").ToString)
            txtPmtGrossProceedsToAttorney.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtGrossProceedsPaidAttorney").ToString)
            txtSection409ADeferrals.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtSection409ADeferrals").ToString)
            txtSection409AIncome.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtSection409AIncome").ToString)

            txtStateTaxWithheld1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtTaxWithheldState01").ToString)
            txtStateTaxWithheld2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtTaxWithheldState02").ToString)

            ' State codes are uppercased but not trimmed. The payer state ids below are trimmed.
            txtStateCode1.Text = BaseIrsFormVm.DtTax.Rows(0).Item("StateCode01").ToString.ToUpper
            txtStateCode2.Text = BaseIrsFormVm.DtTax.Rows(0).Item("StateCode02").ToString.ToUpper
            txtStateId1.Text = BaseIrsFormVm.DtTax.Rows(0).Item("PayerStateCode01").ToString.Trim
            txtStateId2.Text = BaseIrsFormVm.DtTax.Rows(0).Item("PayerStateCode02").ToString.Trim

            txtStateIncome1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtIncomeState01").ToString)
            txtStateIncome2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtIncomeState02").ToString)

            lblClientId.Text = BaseIrsFormVm.DtTax.Rows(0).Item("ClientId").ToString
            ' RecipientId goes through its string form before CInt, so an empty value throws.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0).Item("RecipientId").ToString)
            ' TransId gets the same ClientId value as the label. From here on, the form counts as
            ' a saved transaction for Recipient_Click and chkIsCorrected_Click.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0).Item("ClientId").ToString
        End If
    End Sub



    ''' <summary>
    ''' Clears the payer and recipient boxes and the id label. The tax fields and Vm.TransId are
    ''' left as they are.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerFederalTaxId.Text = String.Empty
        txtFilerEntityName1.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty

        txtCompanyName.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientTaxId.Text = String.Empty
        chkIsSsnRecipient.CheckState = CheckState.Unchecked
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateCountryPostalCode.Text = String.Empty
        lbId.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Clears the recipient boxes only, so the payer details stay on screen.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        txtRecipientTaxId.Text = String.Empty
        chkIsSsnRecipient.CheckState = CheckState.Unchecked
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateCountryPostalCode.Text = String.Empty
        lbId.Text = String.Empty
        txtCompanyName.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Disables the control and clears everything, including Vm.TransId through ResetTaxData.
    ''' BChange is cleared last because the resets raise TextChanged and CheckedChanged, which set
    ''' it.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub
#End Region

#Region "Call Recipient and Filer Forms"
    ''' <summary>
    ''' Before opening a dialog, remembers the grid position. With a TransId it uses the row in the
    ''' ready grid, otherwise the row in the not-ready grid (0 when that grid has no current cell).
    ''' A recipient with no last name and no company is created new; anyone else is edited and
    ''' reloaded.
    ''' </summary>
    Private Sub Recipient_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtRecipientNameFirst.Click, txtRecipientAddressLine2.Click, txtRecipientTaxId.Click, txtRecipientAddressLine1.Click, txtRecipientAddressCityStateCountryPostalCode.Click, txtCompanyName.Click, txtRecipientNameSuffix.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click

        ' Every path below uses dataListForm, so the control must sit on a DataList form.
        Dim dataListForm As DataList = TryCast(ParentForm, DataList)

        'check for void and correction
        If Not String.IsNullOrEmpty(Vm.TransId) Then
            ' Assumes the ready grid has a current cell whenever a transaction is loaded.
            _readyFillNum = dataListForm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        Else
            'check there is row in NOT READY form view to prevent throw exception
            If dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If

        End If

        'check if recipient is empty
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then

            'Create a new Recipient
            Dim recF As Filer = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {
                .CheckSave = "save",
                .StartPosition = FormStartPosition.CenterParent
            }
            ' Any result other than Cancel refreshes the recipient grids, clears the payer and
            ' recipient boxes and disables the control.
            If recF.ShowDialog <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If

            'saving new recipient
            recF.CheckSave = "return"

            'if saving did Not fail then
            If recF.SaveData().Count = 0 Then

                'update list of recipient
                dataListForm.CollectingRecipients()
                'if new list of recipient has values
                If dataListForm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then

                    'select first recipient
                    dataListForm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True

                    'set save value in boofUc
                    Dim bufVal = dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    ' After the save and refresh, the first not-ready row is selected. Its first
                    ' cell supplies the recipient id, the current cell moves to column 1 of row 0,
                    ' and that recipient's data is loaded and drawn.
                    Vm.RecipientId = CInt(dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    'goto first cell first row
                    dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsNotReadyForFiling(1, 0)

                    'update data in boofUc
                    Vm.RetrieveRecipientData(bufVal, dataListForm.SelectedFiler.Id)

                    'enter data in BoofUc
                    FillData()
                End If
            End If
            ' The dialog is disposed only after SaveData has been called on it.
            recF.Dispose()
        Else


            ' For an existing recipient, a RecipientVm for Vm.RecipientId is built and passed to
            ' the Filer dialog in edit mode.
            Dim recipVM = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)

            Dim recipientF = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recipVM, Filer.EntityTypeEnum.F1099Recipient)
            ' The dialog result is ignored, so data is reloaded even if the user cancels.
            recipientF.ShowDialog()
            recipientF.Dispose()

            'retrieve data
            'recipient can be change his name
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            ' Payer and recipient are both reloaded because the dialog may have changed the names
            ' shown on this form.
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)

            'redraw data
            FillData()

            ' Rebuilding the grids loses their selection, which is why the row index saved at the
            ' start is restored below.
            dataListForm.CollectingRecipients()

            'check for void and correction
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                'select necessary row
                dataListForm.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True

                ' Restores the ready-grid row saved earlier. This assumes the row still exists
                ' after the refresh.
                dataListForm.dgvRecipFormsReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsReadyForFiling(1, _readyFillNum)

                Dim bufVal = dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                ' The recipient id is read again from the restored row's first cell, then that
                ' record is reloaded and redrawn.
                Vm.RecipientId = CInt(dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                Vm.RetrieveRecipientData(bufVal, dataListForm.SelectedFiler.Id)
                FillData()
            Else
                ' In the not-ready grid only the row selection is restored. The data is not
                ' reloaded here.
                dataListForm.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If

        End If


    End Sub
#End Region

#Region "Call Payer and recipient form"
    ''' <summary>
    ''' Opens the Filer dialog in payer mode over a new FilerVm for the current parent filer. Both
    ''' combo boxes are bound to enum key and description pairs before GetData runs and the dialog
    ''' is shown.
    ''' </summary>
    Private Sub Payer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtFilerEntityName1.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerFederalTaxId.Click, txtFilerPhone.Click, txtFilerAddressCityStateZip.Click

        Dim filVM = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim payerF = New Filer(_currMdiHostVm, filVM, Nothing, Filer.EntityTypeEnum.FFiler)
        With payerF.cboKindOfPayer
            .DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
            .DisplayMember = "Value"
            .ValueMember = "Key"
        End With
        With payerF.cboKindOfEmployer
            .DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
            .DisplayMember = "Value"
            .ValueMember = "Key"
        End With

        payerF.GetData()
        payerF.StartPosition = FormStartPosition.CenterParent
        payerF.ShowDialog(Me)
        payerF.Dispose()

        ' With no recipient first name and no company, a new view model is set up for the filer.
        ' Otherwise payer and recipient are reloaded and redrawn.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)

        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub
#End Region

#End Region

#Region "Void"
    ''' <summary>
    ''' Checking Void asks for confirmation, and Yes deletes the transaction. It then refreshes the
    ''' grids, clears the tax data and dirty flag, and disables this control and the parent's save
    ''' button. Unchecking the box does nothing.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then
            If MsgBox("Are you sure you want to delete this 1099-MISC transaction?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "1099-MISC") = MsgBoxResult.Yes Then
                Delete()
                Dim fVm As DataList = TryCast(ParentForm, DataList)
                fVm.CollectingRecipients()
                ResetTaxData()
                BChange = False

                ' Reaches this control through the parent's IrsForm1099MiscUc1 field rather than
                ' through Me.
                fVm.IrsForm1099MiscUc1.Enabled = False
                fVm.btnSave.Enabled = False
            Else
                ' Unchecking raises CheckedChanged again, but with Checked now False the handler
                ' body is skipped.
                chkIsVoid.CheckState = CheckState.Unchecked
                Exit Sub
            End If
        End If
    End Sub
#End Region

#Region "State code and state id"

    ''' <summary>
    ''' On every key release, looks up the typed code for _payerId. The first match's StateID
    ''' overwrites state id 2; with no match the box is left unchanged. The lookup runs twice when a
    ''' match exists.
    ''' </summary>
    Private Sub txtStateCode2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtStateCode2.KeyUp
        Dim stateVm As StateCodeVm = New StateCodeVm
        If stateVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
            txtStateId2.Text = stateVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)("StateID").ToString.Trim
        End If

    End Sub

    ''' <summary>
    ''' Same lookup for the first state pair, and it also overwrites any id already typed.
    ''' </summary>
    Private Sub txtStateCode1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtStateCode1.KeyUp
        Dim stateVm As StateCodeVm = New StateCodeVm
        If stateVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
            txtStateId1.Text = stateVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString.Trim
        End If

    End Sub
#End Region


#Region "Corrected"

    ''' <summary>
    ''' The Click event arrives after the check state has toggled, so Checked holds the new value.
    ''' Checking blanks the amounts and shows CorrectMessage. Unchecking reloads the stored values
    ''' only when a transaction is loaded; otherwise the typed amounts stay.
    ''' </summary>
    Private Sub chkIsCorrected_Click(ByVal sender As Object, ByVal e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
            Dim msgBoxCorrect As CorrectMessage = New CorrectMessage
            msgBoxCorrect.ShowDialog(Me)
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            ' FillTaxData sets this box from the stored IsCorrected value, so it is forced back to
            ' unchecked afterward.
            chkIsCorrected.Checked = False
            Exit Sub
        End If


    End Sub
#End Region

#Region "STATE CODE LEAVE"

    ''' <summary>
    ''' Runs when a non-blank state code 1 is left. If the payer has no entry for that code, the
    ''' user is told, the code is cleared and the StateId dialog opens for that payer. If the code
    ''' matches, the state id is filled only when it is blank, whereas the KeyUp handler always
    ''' overwrites it.
    ''' </summary>
    Private Sub txtStateCode1_Leave(sender As Object, e As EventArgs) Handles txtStateCode1.Leave
        If txtStateCode1.Text.Trim() = "" Then
        Else
            Dim stateVm As StateCodeVm = New StateCodeVm
            If stateVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
                txtStateCode1.Text = ""
                Dim st As StateId = New StateId(_payerId)
                st.ShowDialog(Me)
                st.Dispose()
            End If
            ' Queries again after the dialog, since the user may have just created the entry. The
            ' box text may already have been cleared above.
            If stateVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
                If txtStateId1.Text.Trim() = "" Then
                    txtStateId1.Text = stateVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString.Trim
                End If
            End If
        End If
    End Sub
#End Region

End Class
