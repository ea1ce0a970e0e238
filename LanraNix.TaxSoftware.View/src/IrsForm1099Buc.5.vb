Imports System.Globalization
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

Partial Public Class IrsForm1099Buc
    Inherits UserControl

    ''' <summary>The Form 8949 codes (blank, A, B, D, E, X): the description is shown, the enum key is the value.</summary>
    Private Sub LoadCbbData()
        ' Index 0 must stay the blank entry: CopyViewToVm stores an empty code for index 0 or
        ' below, and both reset paths select index 0 to mean "no code". DisplayMember and
        ' ValueMember are set after DataSource, so SelectedValue yields the enum key and the combo
        ' shows its description.
        cbb8949.DataSource = EnumUtil.GetListEnumDescriptions(Of _99BCodesEnum)()
        cbb8949.DisplayMember = "Value"
        cbb8949.ValueMember = "Key"
    End Sub

    ''' <summary>
    ''' Called once from Load. txtAmtCost and txtDateSold have their TextChanged joined by Handles,
    ''' so they are left out here.
    ''' </summary>
    Private Sub SetEventHandlers()
        ' chkIsVoid is not in this list because its own CheckedChanged handler runs the delete
        ' prompt. chkIsCorrected is in it, so a change to that box sets BChange as well as running
        ' its Click handler.
        For Each chk In {chkIsCorrected, chkIsSecondTaxIdNoted, chkIsIrsReported, chkIsLongTerm, chkIsOrdinary, chkIsShortTerm,
                         chkIsNoncovered, chkIsLossNotAllowed, chkIsGrossProceeds, chkIsNetProceeds, chkIsCollectibles, chkIsQOF, chkIsFATCA}
            AddHandler chk.CheckedChanged, AddressOf CheckBox_CheckedChanged
        Next
        ' The combo box shares the text-box handler because both events use the plain EventHandler
        ' signature, and the handler only sets BChange.
        AddHandler cbb8949.SelectedIndexChanged, AddressOf TextBox_TextChanged
        ' TextChanged also fires when code sets Text, as FillTaxData and the resets do. Callers
        ' that fill boxes and want the form to count as unchanged clear BChange afterwards.
        For Each txt In {txtAccountNumber, txtFORM8949CodeDescription, txtPropertyDescription, txtCUSIP, txtDateAcquired,
                         txtAmtProceeds, txtAmtMarketDiscount, txtAmtWashSales, txtAmtFederalTax, txtAmtCurrentClosedContract,
                         txtAmtPriorOpenContract, txtAmtCurrentOpenContract, txtAmtAggregateProfit, txtAmtBartering,
                         txtState1, txtState2, txtStateIdNo1, txtStateIdNo2, txtStateTaxWithheld1, txtStateTaxWithheld2}
            AddHandler txt.TextChanged, AddressOf TextBox_TextChanged
        Next
        ' Leave on the state boxes also reaches txtState1_Leave and txtState2_Leave through their
        ' Handles clauses, so two handlers run when focus leaves either box.
        AddHandler txtState1.Leave, AddressOf StateBox_Leave
        AddHandler txtState2.Leave, AddressOf StateBox_Leave
        ' Unlike the TextChanged list, txtAmtCost is included here because its Leave event is not
        ' joined by a Handles clause.
        For Each txt In {txtAmtProceeds, txtAmtCost, txtAmtMarketDiscount, txtAmtWashSales, txtAmtFederalTax, txtAmtCurrentClosedContract,
                         txtAmtPriorOpenContract, txtAmtCurrentOpenContract, txtAmtAggregateProfit, txtAmtBartering,
                         txtStateTaxWithheld1, txtStateTaxWithheld2}
            AddHandler txt.Leave, AddressOf AmtBox_Leave
        Next
    End Sub

    ''' <summary>Any text edit marks the form as changed.</summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs) Handles txtAmtCost.TextChanged, txtDateSold.TextChanged
        ' Shared by the combo box and every text box wired in SetEventHandlers. It fires on
        ' changes made by code as well as by typing, so BChange is True after a fill unless the
        ' caller clears it.
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        ' Programmatic CheckState assignments in FillTaxData and the resets also reach here.
        BChange = True
    End Sub

    ''' <summary>Commas are dropped and the amount formatted; a corrected form keeps a zero.</summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        ' The cast would fail for a sender that is not a TextBox; SetEventHandlers attaches this
        ' handler only to text boxes.
        Dim amt As TextBox = CType(sender, TextBox)
        ' MaxLength is set again on each Leave. It limits later typing only and does not shorten
        ' text already in the box.
        amt.MaxLength = 16
        ' Commas are removed before formatting, so "1,234.5" reaches FormatNumber as "1234.5". The
        ' Corrected box's current state is passed as the second argument.
        amt.Text = ValidationList.FormatNumber(Replace(amt.Text, ",", String.Empty), chkIsCorrected.Checked)
    End Sub

    ''' <summary>Clears every box of the form, with the Corrected box, the account number and TransId.</summary>
    Private Sub ResetTaxData()
        ' Setting CheckState in code does not raise Click, so chkIsCorrected_Click does not run
        ' and no correction dialog appears. CheckedChanged still fires and sets BChange.
        chkIsCorrected.CheckState = CheckState.Unchecked
        ' Void is disabled before it is unchecked. Unchecking raises CheckedChanged, but
        ' chkIsVoid_CheckedChanged acts only when the box is checked, so no delete prompt appears.
        ' FillTaxData re-enables the box when a saved row is loaded.
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        ' The shared boxes are cleared by the correction reset. The only extra steps in a full
        ' reset are the Corrected box, the account number and TransId.
        ResetTaxDataForCorrection()
        ' TransId is emptied last. An empty TransId is how Recipient_Click and
        ' chkIsCorrected_Click recognise a form that has not been saved.
        Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Unlike ResetTaxData, this keeps the Corrected box, the account number and TransId, so the
    ''' return keeps its identity while its boxes are entered again.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        ' The guard avoids setting SelectedIndex on an empty list, which would throw. Index 0 is
        ' the blank code.
        If cbb8949.Items.Count > 0 Then cbb8949.SelectedIndex = 0
        ' txtAccountNumber is deliberately absent, so the account number survives a correction.
        For Each txt In {txtFORM8949CodeDescription, txtPropertyDescription, txtCUSIP, txtDateAcquired, txtDateSold,
                         txtAmtProceeds, txtAmtCost, txtAmtMarketDiscount, txtAmtWashSales, txtAmtFederalTax, txtAmtCurrentClosedContract,
                         txtAmtPriorOpenContract, txtAmtCurrentOpenContract, txtAmtAggregateProfit, txtAmtBartering,
                         txtState1, txtState2, txtStateIdNo1, txtStateIdNo2, txtStateTaxWithheld1, txtStateTaxWithheld2}
            txt.Text = String.Empty
        Next
        ' chkIsCorrected is absent from this list, so the box the user just checked stays checked.
        For Each chk In {chkIsSecondTaxIdNoted, chkIsIrsReported, chkIsLongTerm, chkIsOrdinary, chkIsShortTerm, chkIsNoncovered,
                         chkIsLossNotAllowed, chkIsGrossProceeds, chkIsNetProceeds, chkIsCollectibles, chkIsQOF, chkIsFATCA}
            chk.CheckState = CheckState.Unchecked
        Next
    End Sub

    ''' <summary>A stored date as the box shows it (MM/dd/yyyy); "" for none.</summary>
    Private Shared Function DateText(ByVal value As Object) As String
        ' DBNull and empty text both return "" before CDate is reached, because CDate would throw
        ' on either one.
        If IsDBNull(value) OrElse String.IsNullOrEmpty(value.ToString()) Then Return String.Empty
        ' The invariant culture keeps "/" as the separator whatever the user's regional settings
        ' are. A value in the third month on the fifth day shows as "03/05/" followed by the
        ' four-digit year.
        Return CDate(value).ToString("MM/dd/yyyy", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Reads row 0 of DtTax (the saved form); with no rows every box keeps its value.</summary>
    Private Sub FillTaxData()
        ' With no saved row, chkIsVoid also stays disabled as ResetTaxData left it.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            Dim row = BaseIrsFormVm.DtTax.Rows(0)
            ' Void is enabled only once a saved row exists, because voiding deletes the stored
            ' form.
            chkIsVoid.Enabled = True
            ' CInt of the column text throws if RecipientId is empty or not numeric.
            Vm.RecipientId = CInt(row("RecipientId").ToString)
            ' Setting CheckState here does not raise Click, so loading a corrected form does not
            ' clear the boxes or show CorrectMessage.
            chkIsCorrected.CheckState = If(CBool(row("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            ' A non-empty ClientId value becomes TransId, which marks the form as saved for the
            ' click handlers.
            Vm.TransId = row("ClientId").ToString
            chkIsVoid.CheckState = If(CBool(row("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = row("AccountNumber").ToString.Trim
            Dim code = row("FORM8949Code").ToString.Trim
            ' FindStringExact searches the displayed text and returns -1 when nothing matches.
            ' Math.Max turns that into 0, so an unmatched code shows the blank entry rather than
            ' throwing.
            If cbb8949.Items.Count > 0 Then cbb8949.SelectedIndex = If(code = "", 0, Math.Max(0, cbb8949.FindStringExact(code)))
            txtFORM8949CodeDescription.Text = row("FORM8949CodeDescription").ToString.Trim
            txtPropertyDescription.Text = row("PropertyDescription").ToString.Trim
            txtCUSIP.Text = row("CUSIP").ToString.Trim
            txtDateAcquired.Text = DateText(row("DateAcquired"))
            ' Black text marks a real date, as opposed to the gray "MM/DD/YYYY" placeholder set by
            ' SetNewViewModelByBtn.
            txtDateAcquired.ForeColor = Color.Black
            txtDateSold.Text = DateText(row("DateSold"))
            txtDateSold.ForeColor = Color.Black
            ' GetNumEmpty keeps a blank column blank instead of showing 0.00. A stored 1234.5
            ' shows as "1,234.50". DBNull becomes "" through ToString and so also stays blank.
            txtAmtProceeds.Text = GetNumEmpty(row("AmtProceeds").ToString)
            txtAmtCost.Text = GetNumEmpty(row("AmtCost").ToString)
            txtAmtMarketDiscount.Text = GetNumEmpty(row("AmtMarketDiscount").ToString)
            txtAmtWashSales.Text = GetNumEmpty(row("AmtWashSales").ToString)
            txtAmtFederalTax.Text = GetNumEmpty(row("AmtFederalTax").ToString)
            txtAmtCurrentClosedContract.Text = GetNumEmpty(row("AmtCurrentClosedContract").ToString)
            txtAmtPriorOpenContract.Text = GetNumEmpty(row("AmtPriorOpenContract").ToString)
            txtAmtCurrentOpenContract.Text = GetNumEmpty(row("AmtCurrentOpenContract").ToString)
            txtAmtAggregateProfit.Text = GetNumEmpty(row("AmtAggregateProfit").ToString)
            txtAmtBartering.Text = GetNumEmpty(row("AmtBartering").ToString)
            ' State codes are trimmed and upper-cased. State IDs below are only trimmed.
            txtState1.Text = row("State1").ToString.Trim.ToUpper()
            txtState2.Text = row("State2").ToString.Trim.ToUpper()
            txtStateIdNo1.Text = row("StateIdNo1").ToString.Trim
            txtStateIdNo2.Text = row("StateIdNo2").ToString.Trim
            txtStateTaxWithheld1.Text = GetNumEmpty(row("StateTaxWithheld1").ToString)
            txtStateTaxWithheld2.Text = GetNumEmpty(row("StateTaxWithheld2").ToString)
            chkIsShortTerm.CheckState = If(CBool(row("IsShortTerm")), CheckState.Checked, CheckState.Unchecked)
            chkIsLongTerm.CheckState = If(CBool(row("IsLongTerm")), CheckState.Checked, CheckState.Unchecked)
            chkIsOrdinary.CheckState = If(CBool(row("IsOrdinary")), CheckState.Checked, CheckState.Unchecked)
            chkIsIrsReported.CheckState = If(CBool(row("IsIrsReported")), CheckState.Checked, CheckState.Unchecked)
            chkIsNoncovered.CheckState = If(CBool(row("IsNoncovered")), CheckState.Checked, CheckState.Unchecked)
            chkIsGrossProceeds.CheckState = If(CBool(row("IsGrossProceeds")), CheckState.Checked, CheckState.Unchecked)
            chkIsNetProceeds.CheckState = If(CBool(row("IsNetProceeds")), CheckState.Checked, CheckState.Unchecked)
            chkIsLossNotAllowed.CheckState = If(CBool(row("IsLossNotAllowed")), CheckState.Checked, CheckState.Unchecked)
            chkIsCollectibles.CheckState = If(CBool(row("IsCollectibles")), CheckState.Checked, CheckState.Unchecked)
            ' IsQOF alone is checked for DBNull, so a null there reads as unchecked instead of
            ' being passed to CBool.
            chkIsQOF.CheckState = If(Not IsDBNull(row("IsQOF")) AndAlso CBool(row("IsQOF")), CheckState.Checked, CheckState.Unchecked)
            chkIsFATCA.CheckState = If(CBool(row("IsFATCA")), CheckState.Checked, CheckState.Unchecked)
            chkIsSecondTaxIdNoted.CheckState = If(CBool(row("IsSecondTaxIdNoted")), CheckState.Checked, CheckState.Unchecked)
        End If
    End Sub

    ''' <summary>
    ''' Loads the payer for the given filer id, clears recipient and tax fields, remembers the id
    ''' and re-enables the control with BChange cleared. The date boxes get their placeholder.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        ' FillPayerData reads DtFiler, so it is called after RetrievePayerData for this filer
        ' rather than before it.
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        ' _payerId is the filer that the state-code lookups and CopyViewToVm use. It is set here,
        ' not taken from the row loaded by FillPayerData.
        _payerId = filer
        ' The placeholder is written after ResetTaxData has emptied the date boxes. DateBox_Click
        ' removes it again when the box is entered.
        txtDateSold.Text = "MM/DD/YYYY"
        txtDateSold.ForeColor = Color.Gray
        txtDateAcquired.Text = "MM/DD/YYYY"
        txtDateAcquired.ForeColor = Color.Gray
        ' BChange is cleared only after every programmatic Text and CheckState change above,
        ' because each of those set it to True.
        BChange = False
        ' This reverses the Enabled = False set by ResetWithoutRecipient.
        Enabled = True
    End Sub

    ''' <summary>Fills the payer's boxes from DtFiler row 0; the payer's TIN goes to txtFederalNum.</summary>
    Private Sub FillPayerData()
        ' The RecipientVm is created even when there is no filer row, so ParentFilerVm can later
        ' be attached to it.
        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            Dim row = BaseIrsFormVm.DtFiler.Rows(0)
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            Dim payer = Vm.CurrRecipientVm.ParentFilerVm
            ' The payer's tax ID is decrypted before it is put in the view model and
            ' txtFederalNum.
            payer.TaxId = DataEncryption.Decrypt(row("TaxId").ToString())
            payer.EntityName1 = row("EntityName1").ToString()
            payer.EntityName2 = row("EntityName2").ToString()
            txtFederalNum.Text = payer.TaxId
            txtFilerName.Text = payer.EntityName1 & " " & payer.EntityName2
            If payer.EntityAddress Is Nothing Then payer.EntityAddress = New AddressInfo
            payer.EntityAddress.AddressLine1 = row("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = payer.EntityAddress.AddressLine1
            payer.EntityAddress.AddressLine2 = row("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = payer.EntityAddress.AddressLine2
            payer.EntityAddress.City = row("AddressCity").ToString()
            payer.EntityAddress.StateOrProvince = row("AddressStateOrProvince").ToString()
            payer.EntityAddress.CountryCode = row("AddressCountryCode").ToString()
            payer.EntityAddress.PostalCode = row("AddressPostalCode").ToString()
            ' UCase makes the US test case-insensitive, so "us" also counts as domestic. A blank
            ' country code is treated as foreign and goes through GetCountry.
            Dim strCountry = If(UCase(payer.EntityAddress.CountryCode) <> "US", ", " & Vm.GetCountry(payer.EntityAddress.CountryCode) & ", ", "")
            txtFilerAddressCityStateZip.Text = payer.EntityAddress.City & ", " & payer.EntityAddress.StateOrProvince & " " & strCountry & payer.EntityAddress.PostalCode
            If payer.Phone Is Nothing Then payer.Phone = New PhoneNumberVm
            payer.Phone.Number = row("Phone").ToString()
            txtFilerPhone.Text = payer.Phone.Number
            payer.KindOfPayer = row("CompKindOfPayer").ToString()
            payer.KindOfEmployer = row("CompKindOfEmployer").ToString()
            ' CInt throws on a non-numeric filerId. Payer_Click and Recipient_Click read this Id
            ' back to reload the payer.
            payer.Id = CInt(row("filerId").ToString())
        End If
    End Sub

    ''' <summary>Clears the recipient's name, TIN, company and address; payer and tax boxes keep their values.</summary>
    Private Sub ResetOnlyRecipientData()
        ' The company name is cleared too, but the payer boxes and every tax box keep their
        ' values.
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
    ''' Opens the recipient's window: a new recipient when none is shown, else the one shown; the
    ''' lists are reloaded and the row chosen before is selected again. The host must be a DataList.
    ''' </summary>
    Private Sub Recipient_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtRecipientNameFirst.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click,
        txtRecipientNameSuffix.Click, txtTaxpayerNo.Click, txtCompanyName.Click, txtRecipientAddressLine1.Click,
        txtRecipientAddressLine2.Click, txtRecipientAddressCityStateZip.Click
        Dim parentList = TryCast(ParentForm, DataList)
        Dim filerObj As Object
        ' The remembered row depends on the grid: an unsaved form (empty TransId) belongs to the
        ' not-ready grid, with 0 when no cell is current; a saved one belongs to the ready grid.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If parentList.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = parentList.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            _readyFillNum = parentList.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        ' "No recipient shown" means both the last name and the city line are empty. A recipient
        ' with either one filled goes to the edit branch.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            ' Nothing is passed as the recipient, so the Filer window opens for a new 1099
            ' recipient. CheckSave is "save" while it is shown.
            Dim objFiler = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With
                    {
                        .CheckSave = "save",
                        .StartPosition = FormStartPosition.CenterParent
                    }
            ' Any result other than Cancel reloads the DataList's grids, clears the payer and
            ' recipient boxes and disables the control.
            If objFiler.ShowDialog() <> DialogResult.Cancel Then
                parentList.CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If
            ' After the dialog closes, CheckSave is switched to "return" and SaveData is called.
            ' Only the count of its result is used, and a count of 0 leads to the reload below.
            objFiler.CheckSave = "return"
            Dim saveCount As Integer = objFiler.SaveData().Count
            objFiler.Dispose()
            If saveCount = 0 Then
                parentList.CollectingRecipients()
                If parentList.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    parentList.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    filerObj = parentList.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = CInt(filerObj)
                    ' The first not-ready row is selected and made current at column 1. Its
                    ' recipient id is read from cell 0 and loaded under the DataList's selected
                    ' filer.
                    parentList.dgvRecipFormsNotReadyForFiling.CurrentCell = parentList.dgvRecipFormsNotReadyForFiling(1, 0)
                    Vm.RetrieveRecipientData(CInt(filerObj), parentList.SelectedFiler.Id)
                    FillData()
                    Exit Sub
                End If
            End If
        Else
            ' The edit window opens on the recipient whose id is in Vm.RecipientId.
            Dim objRecip = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim objFiler = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, objRecip, Filer.EntityTypeEnum.F1099Recipient)
            objFiler.ShowDialog()
            objFiler.Dispose()
            ' Payer and recipient are read again and shown whatever the dialog returned, so edits
            ' made in the window appear in the form.
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            parentList.CollectingRecipients()
            ' For a saved form, the ready-grid row at the index remembered before the reload is
            ' selected again, and its recipient is loaded from cell 0.
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                parentList.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                parentList.dgvRecipFormsReadyForFiling.CurrentCell = parentList.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                filerObj = parentList.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = CInt(filerObj)
                Vm.RetrieveRecipientData(CInt(filerObj), parentList.SelectedFiler.Id)
                FillData()
                Exit Sub
            End If
            ' For an unsaved form, the remembered not-ready row is only selected; nothing is
            ' reloaded from it.
            parentList.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
        End If
    End Sub

    ''' <summary>Opens the payer's window, then shows the payer again (with the recipient, if one is shown).</summary>
    Private Sub Payer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click,
        txtFilerAddressCityStateZip.Click, txtFilerPhone.Click, txtFederalNum.Click
        ' A fresh FilerVm is built from the payer's stored Id instead of reusing the one held in
        ' Vm.
        Dim payerFilerVm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim filerForm = New Filer(_currMdiHostVm, payerFilerVm, Nothing, Filer.EntityTypeEnum.FFiler)
        ' Both kind combo boxes are bound to their enum lists before GetData is called on the
        ' window.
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
        ' This test uses the first name and company name, not the last name that Recipient_Click
        ' checks. With neither present, SetNewViewModelByBtn reloads the payer and clears
        ' everything else.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Exit Sub
        End If
        ' Otherwise payer and recipient are re-read. FillData leaves the tax boxes alone except
        ' State 1, its ID and the account number, and it fills those only when they are blank.
        Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
        FillData()
    End Sub

    ''' <summary>Voiding deletes the form after a confirmation; the lists are reloaded and the control disabled.</summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        ' Only the change to checked does anything. Unchecking, including the undo below, passes
        ' through without effect.
        If chkIsVoid.Checked Then
            If MsgBox("Are you sure you want to delete this 1099-B transaction?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "1099-B") = MsgBoxResult.Yes Then
                Delete()
                Dim fDataList = TryCast(ParentForm, DataList)
                fDataList.CollectingRecipients()
                ResetTaxData()
                BChange = False
                ' The control is disabled through the DataList's IrsForm1099Buc1 field, together
                ' with its Save button.
                fDataList.IrsForm1099Buc1.Enabled = False
                fDataList.btnSave.Enabled = False
            Else
                ' Undoing the check raises CheckedChanged again, but with Checked False, so the
                ' prompt does not repeat.
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    ''' <summary>
    ''' Click fires after the box has toggled. Checking it clears the boxes for the correction;
    ''' unchecking it brings a saved form's values back.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ' The boxes are cleared before CorrectMessage is shown, while the Corrected box, the
            ' account number and TransId are kept.
            ResetTaxDataForCorrection()
            Dim cMessage As New CorrectMessage
            cMessage.ShowDialog(Me)
        Else
            ' An unsaved form keeps what was typed. A saved form is reloaded from DtTax row 0.
            If Not String.IsNullOrEmpty(Vm.TransId) Then FillTaxData()
            ' FillTaxData sets Corrected from the stored row, so a saved corrected form would be
            ' checked again. This line forces the box off afterwards.
            chkIsCorrected.Checked = False
        End If
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Try
            ' The path is built from the application folder, Vm.StrFolder and
            ' Vm.F1099BInstruction. Process.Start opens it with its associated program, and any
            ' failure is shown in a message box.
            Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1099BInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1099-B")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        ' An empty box is skipped. CopyViewToVm later upper-cases whatever is left.
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
    End Sub

    ''' <summary>Amount and date boxes take only digits, Backspace and the decimal point.</summary>
    Private Sub IrsForm1099BUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAmtAggregateProfit.KeyPress,
        txtAmtBartering.KeyPress, txtAmtCost.KeyPress, txtAmtCurrentClosedContract.KeyPress, txtAmtCurrentOpenContract.KeyPress,
        txtAmtFederalTax.KeyPress, txtAmtMarketDiscount.KeyPress, txtAmtPriorOpenContract.KeyPress, txtAmtProceeds.KeyPress,
        txtAmtWashSales.KeyPress, txtDateAcquired.KeyPress, txtDateSold.KeyPress
        ' Char.IsNumber also accepts non-ASCII digit characters. The date boxes share this filter,
        ' so "/" cannot be typed and is added by DateBox_KeyUp instead.
        If (Not Char.IsNumber(e.KeyChar)) AndAlso (e.KeyChar <> ChrW(Keys.Back)) AndAlso (e.KeyChar <> "."c) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>The state boxes take only letters, space, apostrophe and Backspace.</summary>
    Private Sub IrsForm1099BUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles txtState1.KeyPress, txtState2.KeyPress
        ' A letter, space, apostrophe or Backspace passes; any other key is dropped.
        If (Not Char.IsLetter(e.KeyChar)) AndAlso (e.KeyChar <> ChrW(Keys.Back)) AndAlso (Not e.KeyChar = " "c) AndAlso (Not e.KeyChar = "'"c) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>Entering a date box removes its gray "MM/DD/YYYY" placeholder.</summary>
    Private Sub DateBox_Click(sender As Object, e As EventArgs) Handles txtDateAcquired.Click, txtDateAcquired.Enter, txtDateSold.Click, txtDateSold.Enter
        Dim box = DirectCast(sender, TextBox)
        ' Only the exact placeholder text is removed. A real date stays, though its color is still
        ' set to black.
        If box.Text = "MM/DD/YYYY" Then box.Text = ""
        box.ForeColor = Color.Black
    End Sub

    Private Sub DateBox_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDateAcquired.KeyDown, txtDateSold.KeyDown
        ' KeyDown stores the key for the following KeyUp, which checks it against 8, the value of
        ' Keys.Back.
        _changeCode = e.KeyCode
    End Sub

    ''' <summary>A slash follows the month and the day as they are typed; not after Backspace (code 8).</summary>
    Private Sub DateBox_KeyUp(sender As Object, e As KeyEventArgs) Handles txtDateAcquired.KeyUp, txtDateSold.KeyUp
        Dim box = DirectCast(sender, TextBox)
        ' After Backspace no slash is added, so deleting a slash does not bring it straight back.
        If (_changeCode = 8) Or (String.IsNullOrEmpty(box.Text)) Then Exit Sub
        box.ForeColor = Color.Black
        ' Slashes are removed before counting. Typing "12" gives "12/", and then "05" gives
        ' "12/05/"; the year is typed freely after that.
        If (Replace(box.Text, "/", "").Length = 2) Or (Replace(box.Text, "/", "").Length = 4) Then
            ' This stops a second slash when a non-character key such as Shift is released right
            ' after "12/".
            If box.Text.Substring(box.Text.Length - 1) <> "/" Then
                box.Text += "/"
                ' Setting Text moves the caret to the start, so it is put back at the end.
                box.SelectionStart = Len(box.Text)
            End If
        End If
    End Sub

    Private Sub txtState2_Enter(sender As Object, e As EventArgs) Handles txtState2.Enter
        ' The warning appears on entering State 2 only when State 1 and its ID are both filled.
        If txtState1.Text.Trim <> "" AndAlso txtStateIdNo1.Text.Trim <> "" Then
            MsgBox(Vm.SecondStateDataMessage(), vbCritical, "1099-B")
        End If
    End Sub

    ''' <summary>An unknown state opens the payer's State ID list; a blank ID box is filled from it.</summary>
    Private Sub StateCode_Leave(ByVal state As TextBox, ByVal stateId As TextBox)
        If state.Text.Trim = "" Then Exit Sub
        Dim oState = New StateCodeVm()
        ' For an unknown code the box is cleared and the payer's State ID window opens. The second
        ' lookup below runs on the now-empty text.
        If oState.GetStateByStateCode(state.Text, _payerId).Rows.Count = 0 Then
            MsgBox("Please create State Id list for this payer in the State ID form.", vbInformation, "State ID List")
            state.Text = ""
            Dim fState As New StateId(_payerId)
            fState.ShowDialog(Me)
            fState.Dispose()
        End If
        Dim dt = oState.GetStateByStateCode(state.Text, _payerId)
        ' A found ID fills the box only when it is blank. An ID the user typed is kept, and
        ' StateId_Leave warns if it differs.
        If dt.Rows.Count > 0 AndAlso stateId.Text.Trim = "" Then stateId.Text = dt.Rows(0)("StateID").ToString.Trim
    End Sub

    Private Sub txtState1_Leave(sender As Object, e As EventArgs) Handles txtState1.Leave
        StateCode_Leave(txtState1, txtStateIdNo1)
    End Sub

    Private Sub txtState2_Leave(sender As Object, e As EventArgs) Handles txtState2.Leave
        StateCode_Leave(txtState2, txtStateIdNo2)
    End Sub

    ''' <summary>Warns when the typed state ID differs from the payer's listed ID for that state.</summary>
    Private Sub StateId_Leave(ByVal state As TextBox, ByVal stateId As TextBox)
        ' The state text is passed untrimmed. A blank ID or an unknown state gives no warning.
        Dim dt = New StateCodeVm().GetStateByStateCode(state.Text, _payerId)
        If dt.Rows.Count > 0 AndAlso stateId.Text.Trim <> "" AndAlso stateId.Text.Trim <> dt.Rows(0)("StateID").ToString.Trim Then
            MsgBox("Please use the same State ID for this state.", vbExclamation, "State ID")
        End If
    End Sub

    Private Sub txtStateIdNo1_Leave(sender As Object, e As EventArgs) Handles txtStateIdNo1.Leave
        StateId_Leave(txtState1, txtStateIdNo1)
    End Sub

    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateIdNo2.Leave
        StateId_Leave(txtState2, txtStateIdNo2)
    End Sub
End Class
