' Backs a W-2G gambling-winnings entry control by moving data between its text boxes, its view
' model Vm and the shared filer and recipient tables on BaseIrsFormVm. SetNewViewModel loads a
' filer and recipient, clears the tax fields, fills the payer and recipient boxes through
' FillData, and re-enables the control. Save copies the boxes into Vm through CopyViewToVm, runs
' ValidatorW2G, and hands valid data to Vm.UpdateTaxData. ResetWithoutRecipient disables the
' control and empties it. The BChange flag is cleared after each load, reset and successful save.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities.View
Imports Microsoft.Reporting.WinForms
Imports System.Xml.Serialization
Imports LanraNix.TaxSoftware.ViewModel.PrintPdf
Imports LanraNix.TaxSoftware.EfileService
Imports System.Drawing.Drawing2D
Imports LanraNix.TaxSoftware.ViewModel.ValidatorHelper
Imports LanraNix.TaxSoftware.ViewModel.Common
Imports LanraNix.TaxSoftware.ViewModel.VMEnums
Imports LanraNix.TaxSoftware.View.CustomControl

Partial Public Class IrsFormW2GUc
    Inherits UserControl

    ''' <summary>
    ''' Returns Nothing when no recipient is loaded, a non-empty dictionary of validation messages
    ''' when ValidatorW2G rejects Vm, and otherwise whatever Vm.UpdateTaxData returns. Callers must
    ''' therefore tell Nothing apart from an empty dictionary. BChange is cleared only on the
    ''' UpdateTaxData path.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        CopyViewToVm()
        ' Both boxes checked here are emptied by ResetPayerAndRecipientData and filled by
        ' FillData, so an empty pair means no recipient has been loaded.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, Title:="W-2G")
            Return Nothing
        End If
        Dim validator As New ValidatorW2G
        ' The date box holds the gray "MM/DD/YYYY" prompt until a date is entered. CopyViewToVm
        ' has just copied that prompt into DateWon, so this must run after it to make the
        ' validator see an empty date instead.
        If dptDateWon.Text = "MM/DD/YYYY" Then
            Vm.DateWon = ""
        End If
        Dim validation As Dictionary(Of String, String) = validator.Valid(Vm)
        If validation.Count > 0 Then
            Return validation
        Else
            If validation.Count = 0 Then
                validation = Vm.UpdateTaxData()
                BChange = False
            End If
            Return validation
        End If
    End Function

    ''' <summary>
    ''' The ByRef arguments are only read, never reassigned. ResetTaxData must run before FillData
    ''' because it empties txtStateName, and FillData fills the state name and state id only when
    ''' that box is empty.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        ' ResetTaxData left the date box empty, so the gray prompt text is put back here; Save
        ' recognises this exact text as "no date".
        dptDateWon.Text = "MM/DD/YYYY"
        dptDateWon.ForeColor = Color.Gray
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Amount boxes pass through ValidationList.CheckAmtField before reaching Vm, and plain text
    ''' boxes are copied as typed.
    ''' </summary>
    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        'Payment detail section
        Vm.IsVoid = chkIsVoid.Checked
        Vm.IsCorrected = chkIsCorrected.Checked
        Vm.AmtReportWinnings = ValidationList.CheckAmtField(txtAmtReportWinnings.Text)
        Vm.DateWon = dptDateWon.Text
        ' The wager type is stored as the combo's index, not its text, so selecting the third
        ' entry stores "2".
        Vm.WagerType = CStr(cboWagerType.SelectedIndex)
        Vm.AmtFederalTax = ValidationList.CheckAmtField(txtAmtFederalTax.Text)
        Vm.TransactionName = txtTransactionName.Text
        Vm.RaceName = txtRaceName.Text
        Vm.AmtWagerWinnings = ValidationList.CheckAmtField(txtAmtWagerWinnings.Text)
        Vm.CashierNumber = txtCashierNumber.Text
        ' This box holds the decrypted recipient TaxId that FillData placed there, so
        ' Vm.WindowTaxId receives that value unless the user edited it.
        Vm.WindowTaxId = txtWindowTaxId.Text
        Vm.WindowNumber = txtWindowNumber.Text
        Vm.FirstId = txtFirstId.Text
        Vm.SecondId = txtSecondId.Text
        Vm.StateName = txtStateName.Text
        Vm.StateId = txtStateId.Text

        Vm.StateWinnings = ValidationList.CheckAmtField(txtStateWinnings.Text)
        Vm.StateTaxWithheld = ValidationList.CheckAmtField(txtStateTaxWithheld.Text)
        Vm.LocalWinnings = ValidationList.CheckAmtField(txtLocalWinnings.Text)
        Vm.LocalTaxWithheld = ValidationList.CheckAmtField(txtLocalTaxWithheld.Text)
        Vm.LocalName = txtLocalName.Text

    End Sub

    ''' <summary>
    ''' Reads only the first row of BaseIrsFormVm.DtFiler and of DtTax, copies their columns into
    ''' Vm.CurrRecipientVm and its ParentFilerVm, and shows them in the payer and recipient boxes.
    ''' Nested objects are created when missing so the later property writes have a target.
    ''' </summary>
    Private Sub FillData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            Vm.CurrRecipientVm.ParentFilerVm.IsTaxIdSsn = CBool(BaseIrsFormVm.DtFiler.Rows(0)("IsTaxIdSSN").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.BusinessEntityId = CInt(BaseIrsFormVm.DtFiler.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("Id").ToString())
            ' TaxId is stored encrypted in the table and is decrypted here before it goes into the
            ' view model and txtFederalNum.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = CStr(DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString()))
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()

            txtFilerName1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1
            txtFilerName2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1.ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2.ToString()

            Dim countryName As String
            ' A non-US payer gets ", <country name>, " between state and postal code, with the
            ' name from Vm.GetCountry; a US payer gets a single space, giving e.g. "Springfield,
            ' IL 62701".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                countryName = ", " + Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) + ", "
            Else
                countryName = " "
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " +
                             Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + countryName +
                             Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number.ToString()
            ' The payer Id ends up as the filerId column, replacing the value taken from the Id
            ' column above.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
        End If

        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            Vm.CurrRecipientVm.IsTaxIdSsn = CBool(BaseIrsFormVm.DtTax.Rows(0)("IsTaxIdSsn").ToString())
            Vm.CurrRecipientVm.TaxId = CStr(DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString()))
            ' The decrypted recipient TaxId is shown in txtWindowTaxId, which CopyViewToVm later
            ' copies into Vm.WindowTaxId.
            txtWindowTaxId.Text = CStr(DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString()))
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then Vm.CurrRecipientVm.EntityAddress = New AddressInfo()
            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()

            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString()
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()

            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Dim countryName As String
            ' A non-US recipient gets the country name appended after the postal code, whereas the
            ' payer line puts it before the postal code.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                countryName = ", " + Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() & countryName
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & " " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If
            ' Removing " ," closes the gap left by an empty field. For example, "Lyon, , 69001,
            ' France", where the state is blank, becomes "Lyon, 69001, France". This cleanup is
            ' applied to the recipient line only.
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            Dim objStateCodeVm As StateCodeVm
            objStateCodeVm = New StateCodeVm
            ' The lookup key is the recipient's trimmed state code together with the filer id from
            ' the first DtFiler row.
            Dim dtstateCode As DataTable = objStateCodeVm.GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().Trim(), CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()))

            ' The state name and state id are filled only for US recipients, only when the lookup
            ' found a row, and only when no state name is already present, so a value entered by
            ' the user is kept.
            If txtStateName.Text = "" AndAlso dtstateCode.Rows.Count > 0 AndAlso BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString().ToUpper().Trim() = "US" Then
                txtStateName.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().ToUpper().Trim()
                txtStateId.Text = dtstateCode.Rows(0)("StateID").ToString().Trim()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Empty or Nothing gives "". Otherwise commas are stripped and the text is reformatted, so
    ''' "1,234.5" becomes "1,234.50" and "0.5" becomes "0.50" because of the "0" before the decimal
    ''' point. Text that CDec cannot convert raises an exception.
    ''' </summary>
    Public Function GetNumEmpty(dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum) Then
            Return ""
        End If
        dbDataNum = Replace(dbDataNum, ",", String.Empty)
        Return CDec(dbDataNum).ToString("#,###,###,##0.00")

    End Function

    ''' <summary>
    ''' Disabling the control stops editing until SetNewViewModel re-enables it. The cleared
    ''' recipient boxes also make Save refuse with its "select a recipient" message.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

    ''' <summary>
    ''' txtWindowTaxId is cleared here, with the recipient fields, because FillData puts the
    ''' recipient TaxId in it. txtFederalNum holds the payer TaxId.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerName1.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerName2.Text = String.Empty
        txtFilerPhone.Text = String.Empty

        txtWindowTaxId.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtFederalNum.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Clears only the payment-detail boxes and Vm.TransId; the payer and recipient boxes are left
    ''' as they are. The date box is left truly empty, and SetNewViewModel restores its prompt
    ''' afterwards.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        txtAmtReportWinnings.Text = String.Empty
        dptDateWon.Text = String.Empty
        chkIsVoid.CheckState = CheckState.Unchecked
        ' Index 0 requires the wager-type combo to hold at least one item, or setting it throws.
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

        Vm.TransId = String.Empty

    End Sub

End Class
