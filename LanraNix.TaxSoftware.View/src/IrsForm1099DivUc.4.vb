' Shows a saved dividend tax record in the form's text boxes and check boxes, attaches change and
' input-format handlers to them, and opens Filer dialogs to edit the recipient or payer.
' FillTaxData copies values from the first row of DtTax into the controls. SetEventHandlers routes
' edits to shared TextChanged, CheckedChanged and Leave handlers, and the KeyPress handlers filter
' keystrokes before text reaches the boxes. Recipient_Click and Payer_Click show a modal Filer,
' then reload payer and recipient data through Vm, call FillData, and reselect rows in the parent
' DataList grids. Recipient_Click saves the grid row indexes in _fillNum and _readyFillNum before
' the dialog so it can select the same rows again after the grids reload.
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.BaseIrsFormVm
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Partial Public Class IrsForm1099DivUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Reads only row 0 of DtTax; when DtTax has no rows, nothing is assigned and the controls keep
    ''' whatever they showed before.
    ''' </summary>
    Private Sub FillTaxData()
        If DtTax.Rows.Count > 0 Then
            ' Form is not saved, so the Void Checkbox is disabled. To Handle this change we need to enable it.
            chkIsVoid.Enabled = True
            ' RecipientId must hold text that CInt can convert to an integer, because the column
            ' value is turned into a string before conversion.
            Vm.RecipientId = CInt(DtTax.Rows(0)("RecipientId").ToString)
            'Get this from the ReadyForFiling Table
            chkIsCorrected.CheckState = If(CBool(DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            ' Vm.TransId comes from the ClientId column; Recipient_Click uses an empty TransId to
            ' choose the not-ready grid and a non-empty one to choose the ready-for-filing grid.
            Vm.TransId = DtTax.Rows(0)("ClientId").ToString
            ' chkIsVoid.CheckState sets the Void status as checked/unchecked for the selected record in the grid
            chkIsVoid.CheckState = If(CBool(DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)

            txtAccountNumber.Text = DtTax.Rows(0)("AccountNumber").ToString.Trim
            ' Amount columns pass through GetNumEmpty as text, while account number, country and
            ' state ID columns are only trimmed.
            txtAmtTotalDividends.Text = GetNumEmpty(DtTax.Rows(0)("AmtTotalDividends").ToString)
            txtAmtQualifiedDividends.Text = GetNumEmpty(DtTax.Rows(0)("AmtQualifiedDividends").ToString)
            txtAmtTotalCapital.Text = GetNumEmpty(DtTax.Rows(0)("AmtTotalCapital").ToString)
            txtAmtSec1250Gain.Text = GetNumEmpty(DtTax.Rows(0)("AmtSec1250Gain").ToString)

            txtAmtSec1202Gain.Text = GetNumEmpty(DtTax.Rows(0)("AmtSec1202Gain").ToString)
            txtAmtCollectibles.Text = GetNumEmpty(DtTax.Rows(0)("AmtCollectibles").ToString)
            txtAmtForeignTax.Text = GetNumEmpty(DtTax.Rows(0)("AmtForeignTax").ToString)
            txtAmtNonDividend.Text = GetNumEmpty(DtTax.Rows(0)("AmtNonDividend").ToString)
            txtAmtFederalTax.Text = GetNumEmpty(DtTax.Rows(0)("AmtFederalTax").ToString)
            txtSection199A.Text = GetNumEmpty(DtTax.Rows(0)("AmtSection199A").ToString)
            txtAmtExpenses.Text = GetNumEmpty(DtTax.Rows(0)("AmtExpenses").ToString)
            txtAmtForeignTax.Text = GetNumEmpty(DtTax.Rows(0)("AmtForeignTax").ToString)
            txtCountryPossession.Text = DtTax.Rows(0)("CountryPossession").ToString.Trim
            txtAmtCashLiquidation.Text = GetNumEmpty(DtTax.Rows(0)("AmtCashLiquidation").ToString)
            txtAmtNonCashLiquidation.Text = GetNumEmpty(DtTax.Rows(0)("AmtNonCashLiquidation").ToString)
            txtAmtExemptInterest.Text = GetNumEmpty(DtTax.Rows(0)("AmtExemptInterest").ToString)
            txtAmtBondInterest.Text = GetNumEmpty(DtTax.Rows(0)("AmtBondInterest").ToString)
            ' State codes are shown in upper case, the same form that StateBox_Leave applies after
            ' the user edits them.
            txtState1.Text = UCase(DtTax.Rows(0)("State1").ToString.ToUpper())
            txtState2.Text = UCase(DtTax.Rows(0)("State2").ToString.ToUpper())
            txtStateIDNo1.Text = DtTax.Rows(0)("StateIDNo1").ToString.Trim
            txtStateIDNo2.Text = DtTax.Rows(0)("StateIDNo2").ToString.Trim
            txtStateTaxWithheld1.Text = GetNumEmpty(DtTax.Rows(0)("StateTaxWithheld1").ToString)
            txtStateTaxWithheld2.Text = GetNumEmpty(DtTax.Rows(0)("StateTaxWithheld2").ToString)
            chkIsFatcaFilingRequirement.CheckState = If(CBool(DtTax.Rows(0)("IsFATCA")), CheckState.Checked, CheckState.Unchecked)
            chkIsSecondTaxIdNotice.CheckState = If(CBool(DtTax.Rows(0)("IsSecondTaxIdNoted")), CheckState.Checked, CheckState.Unchecked)
        End If
    End Sub

    ''' <summary>
    ''' AddHandler adds a new subscription on each call, so running this method twice would make
    ''' each handler fire twice per event.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsFatcaFilingRequirement.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSecondTaxIdNotice.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' Every text field, free text and amount alike, reports edits through the same
        ' TextBox_TextChanged handler.
        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCountryPossession.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIDNo1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIDNo2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtTotalDividends.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtQualifiedDividends.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtTotalCapital.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtSec1250Gain.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtSec1202Gain.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtCollectibles.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtForeignTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtNonDividend.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSection199A.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtExpenses.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtForeignTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCountryPossession.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtCashLiquidation.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtNonCashLiquidation.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtExemptInterest.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtBondInterest.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged


        ' Leave fires when focus moves off a box: the two state boxes go to StateBox_Leave and all
        ' amount boxes go to AmtBox_Leave.
        AddHandler txtState1.Leave, AddressOf StateBox_Leave
        AddHandler txtState2.Leave, AddressOf StateBox_Leave
        AddHandler txtAmtTotalDividends.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtQualifiedDividends.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtTotalCapital.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtSec1250Gain.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtSec1202Gain.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtCollectibles.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtForeignTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtNonDividend.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFederalTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtSection199A.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtExpenses.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtForeignTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtCashLiquidation.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtNonCashLiquidation.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtExemptInterest.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtBondInterest.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave

    End Sub


    ''' <summary>
    ''' The sender must be a TextBox, or DirectCast throws; for example "ny" becomes "NY" when focus
    ''' leaves the box.
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As EventArgs)
        Dim tb = DirectCast(sender, TextBox)
        Dim s = tb.Text
        tb.Text = UCase(s)
    End Sub

    ''' <summary>
    ''' Allows only digits, Backspace and the period; setting e.Handled to True drops any other key,
    ''' so typing "1,250.50" leaves "1250.50".
    ''' </summary>
    Private Sub IrsForm1099intUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAmtForeignTax.KeyPress, txtAmtNonCashLiquidation.KeyPress, txtAmtCashLiquidation.KeyPress, txtAmtExpenses.KeyPress, txtAmtFederalTax.KeyPress, txtAmtQualifiedDividends.KeyPress, txtAmtBondInterest.KeyPress, txtAmtExemptInterest.KeyPress, txtAmtTotalDividends.KeyPress, txtAmtTotalCapital.KeyPress, txtAmtSec1202Gain.KeyPress, txtAmtSec1250Gain.KeyPress, txtAmtCollectibles.KeyPress, txtSection199A.KeyPress, txtAmtNonDividend.KeyPress, txtStateTaxWithheld1.KeyPress, txtStateTaxWithheld2.KeyPress, Me.KeyPress
        ' In this event we will allow only the numeric input to the text box.
        If (Not Char.IsNumber(e.KeyChar)) AndAlso (e.KeyChar <> ChrW(Keys.Back)) AndAlso (e.KeyChar <> "."c) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Allows letters, Backspace, space and apostrophe for the country field, so "Cote d'Ivoire"
    ''' can be typed but any digits are dropped.
    ''' </summary>
    Private Sub IrsForm1099intUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles txtCountryPossession.KeyPress, Me.KeyPress
        If (Not Char.IsLetter(e.KeyChar)) AndAlso (e.KeyChar <> ChrW(Keys.Back)) AndAlso (Not e.KeyChar = " "c) AndAlso (Not e.KeyChar = "'"c) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Opens the recipient dialog when any recipient field is clicked; the last name and
    ''' city/state/zip decide whether it adds a new recipient or edits the current one.
    ''' </summary>
    Private Sub Recipient_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
       txtRecipientNameFirst.Click, txtRecipientNameMiddleInitial.Click,
        txtRecipientNameLast.Click, txtRecipientNameSuffix.Click, txtFederalNum.Click,
        txtCompanyName.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click,
        txtRecipientAddressCityStateZip.Click
        ' parentList is used below without a null check, so the control has to be hosted on a
        ' DataList form.
        Dim parentList = TryCast(ParentForm, DataList)
        Dim filerObj As Object
        'if the form is empty then no row will be selected in the grid so to handle this condition
        'we used this if else condition.
        If String.IsNullOrEmpty(Vm.TransId) Then
            ' On an unsaved form the not-ready grid may have no current cell, so row 0 is used in
            ' place of its index.
            If parentList.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = parentList.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If

        Else
            ' A saved form takes its row index from the ready-for-filing grid, which must have a
            ' current cell here.
            _readyFillNum = parentList.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            ' With no last name and no address shown, the dialog gets Nothing in place of a
            ' RecipientVm so the user enters a new recipient.
            Dim objFiler = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With _
                    {
                        .CheckSave = "save",
                        .StartPosition = FormStartPosition.CenterParent
                    }
            Dim result = objFiler.ShowDialog()
            ' Any result except Cancel reloads the parent's recipient lists, clears this form and
            ' disables it until SetNewViewModelByBtn enables it again.
            If result <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If

            ' After the dialog closes, CheckSave is switched and SaveData is called before
            ' Dispose; the count it returns decides whether the first not-ready row is loaded.
            objFiler.CheckSave = "return"
            Dim saveCount As Integer = objFiler.SaveData().Count
            objFiler.Dispose()
            If saveCount = 0 Then
                parentList.CollectingRecipients()
                ' When the count is zero and the grid has rows, row 0 is selected, its first cell
                ' is read as the recipient ID, column 1 of row 0 becomes current, and the form is
                ' refilled.
                If parentList.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    parentList.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    filerObj = parentList.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = CInt(parentList.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    parentList.dgvRecipFormsNotReadyForFiling.CurrentCell = parentList.dgvRecipFormsNotReadyForFiling(1, 0)
                    Vm.RetrieveRecipientData(CInt(filerObj), parentList.SelectedFiler.Id)
                    FillData()
                    Exit Sub
                End If
            End If

        Else
            ' An existing recipient is wrapped in a RecipientVm built from Vm.RecipientId so the
            ' dialog edits that record.
            Dim objRecip = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)

            Dim objFiler = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, objRecip, Filer.EntityTypeEnum.F1099Recipient)
            objFiler.ShowDialog()
            objFiler.Dispose()

            ' Payer and recipient data are read again whatever the dialog returned, so the form
            ' shows what was saved.
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)

            FillData()
            ' CollectingRecipients rebuilds the grids, so the selection is set again from the
            ' saved indexes; for example, if _readyFillNum is 3, row 3 is selected and cell (1, 3)
            ' becomes current.
            parentList.CollectingRecipients()
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                parentList.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                parentList.dgvRecipFormsReadyForFiling.CurrentCell = parentList.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                filerObj = parentList.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = CInt(parentList.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                Vm.RetrieveRecipientData(CInt(filerObj), parentList.SelectedFiler.Id)
                FillData()
                Exit Sub
            End If
            ' An unsaved form reselects row _fillNum, which is 0 when the grid had no current cell
            ' at the click.
            parentList.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Edits the payer of the current recipient in a Filer dialog, then reloads the form or, when
    ''' it has no recipient, resets it around that payer.
    ''' </summary>
    Private Sub Payer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click,
        txtFilerAddressCityStateZip.Click, txtFilerPhone.Click, txtTaxpayerNo.Click

        Dim payerFilerVm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim filerForm = New Filer(_currMdiHostVm, payerFilerVm, Nothing, Filer.EntityTypeEnum.FFiler)
        ' Each combo lists the enum's descriptions, showing the Value of each item and storing its
        ' Key.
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
        ' Passing Me makes the dialog modal to this control's form, and CenterParent centers it
        ' over that form.
        filerForm.ShowDialog(Me)
        filerForm.Dispose()

        ' With neither a recipient first name nor a company name, only payer data is reloaded and
        ' the recipient and tax fields are cleared.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso
           String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Exit Sub
        End If
        Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
        FillData()

    End Sub

    ''' <summary>
    ''' Loads and shows the payer first, then clears the recipient and tax fields, stores the payer
    ''' ID, clears BChange and enables the control again after Recipient_Click disabled it.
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

End Class
