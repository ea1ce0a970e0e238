' Moves data between this form's controls and its view model in both directions. FillData reads
' row 0 of the shared filer and tax tables and decrypts both tax IDs. It then fills the recipient
' and parent filer view-model objects and copies those values into the payer and recipient text
' boxes. CopyViewToVm reads the entry boxes and check boxes back into Vm. Two KeyUp handlers look
' up a state's ID number as the user types a state code, using the same StateCodeVm lookup that
' FillData uses to prefill the first state line. The reset routines disable the control and blank
' the payer and recipient display boxes.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

Partial Public Class IrsForm1099Buc
    Inherits UserControl

    Private Sub CopyViewToVm()
        ' _payerId is also the ID passed to the state lookups in the KeyUp handlers, so the filer
        ' stored here matches the one those lookups were scoped to.
        Vm.CurrFilerId = _payerId
        Vm.IsCorrected = chkIsCorrected.CheckState
        ' SelectedIndex is -1 with nothing selected and 0 for the first entry, and both store an
        ' empty code; only an entry from index 1 onward copies SelectedValue as text.
        If cbb8949.SelectedIndex < 1 Then Vm.Form8949Code = String.Empty Else Vm.Form8949Code = cbb8949.SelectedValue.ToString
        Vm.IsVoid = chkIsVoid.CheckState
        ' Only the stored value is upper-cased, for example "ab12" becomes "AB12"; the text box
        ' keeps what the user typed.
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper()
        Vm.PropertyDescription = txtPropertyDescription.Text
        Vm.Form8949CodeDescription = txtFORM8949CodeDescription.Text
        Vm.Cusip = txtCUSIP.Text
        Vm.DateAcquired = txtDateAcquired.Text
        Vm.DateSold = txtDateSold.Text
        ' Proceeds, cost and aggregate profit are copied as raw text, while the other amount boxes
        ' pass through ValidationList.CheckAmtField first, so a new amount box must pick one of
        ' these two paths.
        Vm.AmtProceeds = txtAmtProceeds.Text
        Vm.AmtCost = txtAmtCost.Text
        Vm.AmtMarketDiscount = ValidationList.CheckAmtField(txtAmtMarketDiscount.Text)
        Vm.AmtWashSales = ValidationList.CheckAmtField(txtAmtWashSales.Text)
        Vm.AmtFederalTax = ValidationList.CheckAmtField(txtAmtFederalTax.Text)
        Vm.AmtCurrentClosedContract = ValidationList.CheckAmtField(txtAmtCurrentClosedContract.Text)
        Vm.AmtPriorOpenContract = ValidationList.CheckAmtField(txtAmtPriorOpenContract.Text)
        Vm.AmtCurrentOpenContract = ValidationList.CheckAmtField(txtAmtCurrentOpenContract.Text)
        Vm.AmtAggregateProfit = txtAmtAggregateProfit.Text
        Vm.AmtBartering = ValidationList.CheckAmtField(txtAmtBartering.Text)
        Vm.State1 = txtState1.Text
        Vm.State2 = txtState2.Text
        Vm.StateIdNo1 = txtStateIdNo1.Text
        Vm.StateIdNo2 = txtStateIdNo2.Text
        Vm.StateTaxWithheld1 = ValidationList.CheckAmtField(txtStateTaxWithheld1.Text)
        Vm.StateTaxWithheld2 = ValidationList.CheckAmtField(txtStateTaxWithheld2.Text)
        ' CheckState is copied as is, so an indeterminate state is passed along as well as checked
        ' and unchecked.
        Vm.IsSecondTaxIdNoted = chkIsSecondTaxIdNoted.CheckState
        Vm.IsIrsReported = chkIsIrsReported.CheckState
        Vm.IsLongTerm = chkIsLongTerm.CheckState
        Vm.IsOrdinary = chkIsOrdinary.CheckState
        Vm.IsShortTerm = chkIsShortTerm.CheckState
        Vm.IsNoncovered = chkIsNoncovered.CheckState
        Vm.IsLossNotAllowed = chkIsLossNotAllowed.CheckState
        Vm.IsGrossProceeds = chkIsGrossProceeds.CheckState
        Vm.IsNetProceeds = chkIsNetProceeds.CheckState
        Vm.IsCollectibles = chkIsCollectibles.CheckState
        Vm.IsQof = chkIsQOF.CheckState
        Vm.IsFatca = chkIsFATCA.CheckState
    End Sub

    ''' <summary>
    ''' Uses only row 0 of DtFiler and DtTax and ignores any further rows; an empty table leaves its
    ''' half of the form as it was. The recipient half also reads DtFiler row 0 for the state
    ''' lookup.
    ''' </summary>
    Private Sub FillData()
        'load payer data
        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            ' The tax ID is decrypted once, and the same plain value is both stored in the view
            ' model and shown in txtFederalNum.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a single space, so an empty EntityName2 still
            ' leaves a trailing space in the box.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()

            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            Dim strCountry As String = ""
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            End If
            ' A US filer shows as "City, ST 12345"; any other country code inserts the looked-up
            ' country name, giving "City, ST , Country, 12345", and this line gets no comma
            ' cleanup.
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " &
                                       Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & " " & strCountry &
                                       Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()
        End If

        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' EntityName2 from the tax row fills both ParentCompany and the recipient's
            ' EntityName2, and the company box displays it.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()

            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()

            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()

            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()

            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then Vm.CurrRecipientVm.EntityAddress = New AddressInfo
            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString()

            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString()

            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()

            'Handle foreign country
            Dim strCountry As String = ""
            ' The check uses the raw row value through UCase, so "us" and "US" both take the
            ' domestic layout; a foreign address puts the postal code after a comma and appends
            ' the country name.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                strCountry = ", " & Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() & ", " &
                                   BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & ", " &
                                    BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() & strCountry
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() & ", " &
                                   BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & " " &
                                    BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If
            ' Removing " ," tidies empty parts, for example a foreign address with no state builds
            ' "City, , 12345, Country", which becomes "City, 12345, Country".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0)("Id").ToString()
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()

            Dim vmState As New StateCodeVm
            ' The state code is trimmed before lookup, and the lookup is scoped by the filer Id
            ' from DtFiler row 0, not by _payerId.
            Dim dtState As DataTable = vmState.GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().Trim(), BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
            ' The state is prefilled only when the first state box is empty, the lookup found a
            ' match and the address is in the US, so a state the user already entered is never
            ' overwritten.
            If txtState1.Text.Trim() = "" AndAlso dtState.Rows.Count > 0 AndAlso BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString().ToUpper().Trim() = "US" Then
                txtState1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().ToUpper().Trim()
                txtStateIdNo1.Text = dtState.Rows(0)("StateID").ToString().Trim()
            End If

            ' ControlId serves only as a default; an account number already in the box is kept.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            End If

        End If
    End Sub

    'Bug :- 63416 - Name and ID# of 1099 BUC form is not getting populated in the employer table after autocomplete
    Private Sub txtState1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState1.KeyUp
        Dim vmState As New StateCodeVm
        ' Runs on every key release with the box's full current text; when no row matches, the ID
        ' box keeps its previous value instead of being cleared.
        Dim dt As DataTable = vmState.GetStateByStateCode(Me.txtState1.Text, _payerId)
        If dt.Rows.Count > 0 Then
            Me.txtStateIdNo1.Text = dt.Rows(0)("StateID").ToString().Trim()
        End If
    End Sub
    Private Sub txtState2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState2.KeyUp
        'BUG 46709 NOT POPULATING STATE ID NO FROM STATECODE TO EMPLOYER ID # WHEN STATE IS AUTO- POPULATED FROM ADDRESS
        Dim vmState As New StateCodeVm
        ' Same lookup as the first state line, filling the second state ID box.
        Dim dt As DataTable = vmState.GetStateByStateCode(Me.txtState2.Text, _payerId)
        If dt.Rows.Count > 0 Then
            Me.txtStateIdNo2.Text = dt.Rows(0)("StateID").ToString().Trim()
        End If
    End Sub

    'Bug - 60865 - Amount symbol in 1099-NEC form earnings part should not come automatically 
    Public Function GetNumEmpty(dbDataNum As String) As String
        ' Blank or whitespace-only input returns an empty string, so no zero amount is shown for
        ' an empty field.
        If String.IsNullOrEmpty(dbDataNum.Trim()) Then Return ""
        dbDataNum = Replace(dbDataNum, ",", String.Empty)
        ' Commas are removed before conversion, so "1,234.5" becomes "1,234.50"; text that CDec
        ' cannot read, such as "abc", raises an exception instead of returning a value.
        Return CStr(CDec(dbDataNum).ToString("#,###,###,##0.00"))
    End Function

    Public Sub ResetWithoutRecipient()
        ' Nothing in this file enables the control again, so it stays disabled until other code
        ' does so.
        Me.Enabled = False
        ResetPayerAndRecipientData()    '42736 - Clear company value in 1099 form after deleted existing company
        ResetTaxData()                  '42739 - Clear company value in 1099 form after deleted existing company
        ' BChange is set to False only after the boxes are blanked, so the clearing itself does
        ' not leave the flag set.
        BChange = False
    End Sub


    '42736 - Clear company value in 1099 form after deleted existing company
    Private Sub ResetPayerAndRecipientData()
        ' Only the display boxes are cleared; the Vm objects keep their data, and the state,
        ' account and amount boxes are left alone.
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtFederalNum.Text = String.Empty

        txtCompanyName.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty

        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub


End Class
