Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099LtcUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Copies row 0 of DtFiler and DtTax into the view model and the controls. A table with no rows
    ''' leaves its fields exactly as they were, without clearing them.
    ''' </summary>
    Private Sub FillData()
        ' Created first so that every later property access on CurrRecipientVm has an object.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If

        ' BOX A: SSN or ITIN
        ' Box B: SSN or ITIN
        ' BOX C: Name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone number
        ' BOX D: Name, street address, city or town, state or province, country, ZIP or foreign postal code and telephone number
        ' BOX 1: Death Benefits Amount.
        ' BOX 2: Account or Certificate Number
        ' BOX 3: Gross Benefits
        ' BOX 5: Check box if federal, state, or local government licensed insurance pool paid benefits on behalf of the insurer
        ' BOX 6:  An individual who, due to amputation, blindness, sclerosis, etc., is unable to live independently
        ' BOX 7: An individual who has an illness or physical condition certified by a licensed healthcare provider
        ' BOX 8: Date Certified, Enter the date the individual was certified as being terminally or chronically ill

        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            ' if Currrecipientvm.parentfilervm nothing create new parent filer vm.
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                ' Created here so the filer properties below can be set.
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            ' Filer Data.
            ' FILER TAXID
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = CStr(DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString()))
            ' FILER ENTITYNAME1
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString()
            ' FILER ENTITYNAME2
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString()
            'BOX A: TAXPAYER ID NUMBER
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            'BOX B: PAYERS NAME / PAYERS ENTITYNAME1 + ENTITYNAME2    ENTITYNAME1
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            ' if Vmrecipientvm.ParentfilerVm.entityaddress nothing.
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                ' create new Entity Address.
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If
            'ADDRESS LINE 1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString()
            'BOX B: PAYERS ADDRESS LINE 1 / PAYERS ADDRESS STREET LINE 1
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            'ADDRESS LINE 2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString()
            'BOX B: PAYERS ADDRESS LINE 2  /PAYERS ADDRESS STREET LINE 2
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            'ADDRESS CITY
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCity").ToString()
            'ADDRESS STATE
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString()
            'ADDRESS COUNTRY
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCountryCode").ToString()
            'ADDRESS POSTALCODE
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressPostalCode").ToString()
            Dim strCountry As String
            ' UCase makes "us" and "Us" count as US. A US payer line reads "City, ST 12345". Any
            ' other country reads "City, ST, CountryName, 12345", with the country before the
            ' postal code.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " + Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) + ", "
            Else
                strCountry = " "
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + strCountry + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            'BOX B: PAYERS CITY STATE POSTALCODE ADDRESS CITY Then , Then  ADDRESS STATE then empty Then empty   ADDRESSPOSTALCODE

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                ' Created so Phone.Number can be assigned.
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString()
            'BOX C: PAYERS TELEPHONE NUMBER
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            ' The kind of payer and kind of employer are kept only in the view model; no control
            ' shows them.
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0).Item("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0).Item("CompKindOfEmployer").ToString()

            ' filerId must hold an integer. An empty or DBNull value becomes "" and CInt then
            ' throws.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString())
        End If
        ' Only the first DtTax row is read, whatever the row count.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' Recipient data.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0).Item("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0).Item("EntityName2").ToString()
            'BOX C: RECIPIENTS SSN OR ITIN / RECIPIENTS ENTITYNAME1 +  ENTITYNAME2
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany

            ' TaxId is stored encrypted in the table and is decrypted before it is shown in Box B.
            Vm.CurrRecipientVm.TaxId = CStr(DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0).Item("TaxId").ToString()))
            'BOX B: RECIPIENTS FEDERAL NUMBER / RECIPIENTS TAXID FEDERAL NUMBER
            txtFederalNum.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameFirst").ToString()
            'BOX D: RECIPIENT FIRST NAME / PERSON NAME FIRST
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()

            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameMiddle").ToString()
            'BOX D: RECIPIENT MIDDLE NAME / PERSON NAME MIDDLE
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()

            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameLast").ToString()
            'BOX D: RECIPIENT LAST NAME / PERSON NAME LAST
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()

            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameSuffix").ToString()
            'BOX D: RECIPIENT SUFFIX NAME / PERSON NAME SUFFIX
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()

            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then
                ' Created so the address lines below can be set.
                Vm.CurrRecipientVm.EntityAddress = New AddressInfo()
            End If

            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStreetLine1").ToString()
            'BOX D: RECIPIENT ADDRESS LINE 1 / ADDRESS STREET LINE 1
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString()

            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStreetLine2").ToString()
            'BOX D: RECIPIENT ADDRESS LINE 2 / ADDRESS STREET LINE 2
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString()

            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString()
            ' The recipient line puts the country after the postal code, as "City, ST, 12345,
            ' CountryName". The US form is "City, ST 12345".
            If UCase(BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString()) <> "US" Then
                Dim strCountry As String = ", " + Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                'BOX D: RECIPIENT CITY STATE POSTALCODE ADDRESS CITY / ADDRESS STATE / ADDRESS POSTALCODE
                txtRecipientAddressCityStateZip.Text =
                    BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString() + ", " +
                    BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString() + ", " +
                    BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString() +
                    strCountry
            Else
                'BOX D: RECIPIENT CITY STATE POSTALCODE ADDRESS CITY / ADDRESS STATE / ADDRESS POSTALCODE
                txtRecipientAddressCityStateZip.Text =
                    BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString() + ", " +
                    BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString() + " " +
                    BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString()
            End If

            ' Strips every " ," so an empty part leaves no stray separator. With the state empty,
            ' the non-US text "City, , 12345, Country" becomes "City, 12345, Country".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            ' RecipientId and Id must be integers in the row. CInt throws on an empty value.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0).Item("RecipientId").ToString())
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0).Item("Id").ToString())

            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0).Item("Phone").ToString()

            ' ControlId fills Box 2 only when the box is empty, so an account number already typed
            ' or loaded survives a refill.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                'BOX 2: ACCOUNT NUMBER / CONTROL ID
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("ControlId").ToString()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Formats an amount for display. Empty or whitespace input returns "" and never throws.
    ''' </summary>
    Public Function GetNumEmpty(ByVal dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum.Trim()) Then Return ""
        dbDataNum = Replace(dbDataNum, ",", String.Empty)
        ' Commas are removed above so CDec sees a plain number. Results: "1234567.5" gives
        ' "1,234,567.50", "0" gives "0.00" and ".5" gives "0.50". Text that is not a number makes
        ' CDec throw, and the argument must not be Nothing because Trim is called on it.
        GetNumEmpty = CDec(dbDataNum).ToString("#,###,###,##0.00")
        Return GetNumEmpty
    End Function

    ''' <summary>
    ''' Disables the whole control first, then clears every payer, recipient and tax field.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' Clearing the fields above can raise the change handlers, so the dirty flag is reset
        ' last. Moving this line earlier would leave a blank form marked as edited.
        BChange = False
    End Sub

    ''' <summary>
    ''' Clears payer and recipient boxes only. Tax amounts and check boxes are cleared by
    ''' ResetTaxData.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        'Box B
        txtFilerName.Text = String.Empty
        'Box B: Payers Entity Address 1.
        txtFilerAddressLine1.Text = String.Empty
        'Box B: Payers Entity Address 2
        txtFilerAddressLine2.Text = String.Empty
        'Box B: Payers Entity City To Postal Code
        txtFilerAddressCityStateZip.Text = String.Empty
        'Box C: Payers Phone Number
        txtFilerPhone.Text = String.Empty

        'Box C: Recipient Name
        txtCompanyName.Text = String.Empty
        'Box B: Recipient Federal Number
        txtFederalNum.Text = String.Empty

        'Box D: Recipient First Name
        txtRecipientNameFirst.Text = String.Empty
        'Box D: Recipient Middle Name
        txtRecipientNameMiddleInitial.Text = String.Empty
        'Box D: Recipient Last Name
        txtRecipientNameLast.Text = String.Empty
        'Box D: Recipient Name Suffix
        txtRecipientNameSuffix.Text = String.Empty

        ' Payer's recipient Taxpayer Number
        txtTaxpayerNo.Text = String.Empty

        'Box D: Recipient Entity Address 1.
        txtRecipientAddressLine1.Text = String.Empty
        'Box D: Recipient Entity Address 2.
        txtRecipientAddressLine2.Text = String.Empty
        'Box D: Recipient Entity City To Postal Code
        txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Full reset for a new form. It also clears the Corrected check box, the account number and
    ''' TransId.
    ''' </summary>
    Private Sub ResetTaxData()
        ' Payer's Corrected
        chkIsCorrected.CheckState = CheckState.Unchecked
        ' Payer's Void
        chkIsVoid.Enabled = False
        ' Void is disabled as well as unchecked, so the user cannot set it again until something
        ' re-enables it.
        chkIsVoid.CheckState = CheckState.Unchecked
        ' Box 2: Account Number
        txtAccountNumber.Text = String.Empty
        ' Qualified contract
        chkIsQualifiedContract.CheckState = CheckState.Unchecked
        ' Box 3: Gross benefit amount paid
        txtAmtGrossBenefits.Text = String.Empty
        ' Box 1: Death benefit amount paid
        txtAmtDeathBenefits.Text = String.Empty
        ' Per diem
        chkIsPerDiem.CheckState = CheckState.Unchecked
        ' Reimbursed
        chkIsReimbursed.CheckState = CheckState.Unchecked
        ' Insured's SSN or ITIN
        txtInsuredTaxId.Text = String.Empty
        ' Insured's name
        txtInsuredName1.Text = String.Empty
        txtInsuredName2.Text = String.Empty
        ' Insured's address line 1.
        txtInsuredAddress1.Text = String.Empty
        ' Insured's city.
        txtInsuredCity.Text = String.Empty
        ' Insured's state.
        cboInsuredState.DataSource = Nothing
        ' Insured's postal code.
        txtInsuredZip.Text = String.Empty
        ' Chronically ill
        chkIsChronically.CheckState = CheckState.Unchecked
        ' Terminally ill
        chkIsTerminally.CheckState = CheckState.Unchecked
        ' Box 8: Date Certified
        DtpCertified.Text = String.Empty
        ' Only the full reset clears TransId. The correction reset leaves it in place.
        Vm.TransId = String.Empty
        ' Must stay after the DataSource reset above. Setting DataSource to Nothing empties the
        ' combo's items.
        StateList()
    End Sub

    ''' <summary>
    ''' Partial reset for a corrected form. Unlike ResetTaxData, it keeps the Corrected check box,
    ''' the Box 2 account number and Vm.TransId, so the correction stays tied to the same account
    ''' and transaction.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        ' Payer's Void
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        ' Qualified contract
        chkIsQualifiedContract.CheckState = CheckState.Unchecked

        ' Box 3: Gross benefit amount paid
        txtAmtGrossBenefits.Text = String.Empty
        ' Box 1: Death benefit amount paid
        txtAmtDeathBenefits.Text = String.Empty
        ' Per diem
        chkIsPerDiem.CheckState = CheckState.Unchecked
        ' Reimbursed
        chkIsReimbursed.CheckState = CheckState.Unchecked
        ' Insured's SSN or ITIN
        txtInsuredTaxId.Text = String.Empty
        ' Insured's name
        txtInsuredName1.Text = String.Empty
        txtInsuredName2.Text = String.Empty
        ' Insured's address line 1.
        txtInsuredAddress1.Text = String.Empty
        ' Insured's city.
        txtInsuredCity.Text = String.Empty
        ' Insured's state.
        cboInsuredState.DataSource = Nothing
        ' Insured's postal code.
        txtInsuredZip.Text = String.Empty

        ' Chronically ill
        chkIsChronically.CheckState = CheckState.Unchecked
        ' Terminally ill
        chkIsTerminally.CheckState = CheckState.Unchecked
        ' Box 8: Date Certified
        DtpCertified.Text = String.Empty

        StateList()
    End Sub

    ''' <summary>
    ''' Opens the instruction file with its associated program. The path is the application folder,
    ''' then Vm.StrFolder, then Vm.F1099LtcInstruction. Process.Start throws if the file cannot be
    ''' opened.
    ''' </summary>
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Try
            System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1099LtcInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1099-LTC")
        Finally
            ' Restores the normal cursor after the file is launched.
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Any text edit marks the form as having unsaved changes.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' A new combo selection marks the form as changed.
    ''' </summary>
    Private Sub ComboBox_SelectedValueChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Toggling any check box marks the form as changed.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Reformats an amount box when focus leaves it. The sender must be a TextBox, or DirectCast
    ''' throws.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim txtCurrBox As TextBox = DirectCast(sender, TextBox)
        Dim strAmt As String = txtCurrBox.Text
        ' MaxLength limits only later typing; it does not cut text set in code, such as the
        ' formatted value below.
        txtCurrBox.MaxLength = 16
        ' Grouping commas typed by the user are removed before formatting.
        strAmt = Replace(strAmt, ",", String.Empty)
        ' The second FormatNumber argument follows the Corrected check box.
        If chkIsCorrected.Checked = True Then
            txtCurrBox.Text = Validation.ValidationList.FormatNumber(strAmt, True)
        Else
            txtCurrBox.Text = Validation.ValidationList.FormatNumber(strAmt, False)
        End If
    End Sub
End Class
