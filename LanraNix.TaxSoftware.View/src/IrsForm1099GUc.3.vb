' Loads the current filer and recipient from the first row of the shared filer and tax tables into
' both the view model and the 1099-G text boxes, and clears those fields again when needed.
' FillData creates any missing view-model objects before writing to them. The reset routines clear
' the boxes. TextBox_TextChanged and CheckBox_CheckedChanged set the BChange flag, and
' ResetWithoutRecipient puts it back to False once its clearing is done. AmtBox_Leave reformats
' amount boxes, and lblInstruction opens the instruction file.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities

Partial Class IrsForm1099GUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Fills all fields on the form with data for filer, buisiness entity,
    ''' entity address, contact, phone numbers, company, et al.
    ''' </summary>
    Private Sub FillData()
        ' Later steps write straight into CurrRecipientVm and its children, so a missing recipient
        ' is created first rather than letting each assignment fail.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        ' *fils filer information
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            ' The stored tax id is decrypted before it reaches the view model and the box, so the
            ' screen never shows the stored form.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are always joined with a space, so an empty EntityName2 leaves a
            ' trailing space, e.g. "Acme " for EntityName1 "Acme".
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString

            Dim country As String
            ' An empty country code also differs from "US", so it takes the foreign branch and the
            ' country name comes from Vm.GetCountry.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                country = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                country = ""
            End If

            ' For a foreign address this builds, e.g., City "Toronto", State "ON", country
            ' "Canada", Postal "M5V": "Toronto, ON , Canada, M5V". For a US address it builds
            ' "Austin, TX 78701".
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & " " & country & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString
        End If
        ' *fils Recipient information
        ' *fils Address information

        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and the recipient's EntityName2 both come from the same "EntityName2"
            ' column, and the company box shows that value.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany

            ' The recipient tax id is decrypted the same way as the filer's before it is
            ' displayed.
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString)
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.TaxId
            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString

            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString
            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString
            Dim country As String
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString) <> "US" Then
                country = ", " & Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString & country
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString & " " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            End If
            ' Removing " ," collapses empty parts. With an empty state, "Dover, , 19901" becomes
            ' "Dover, 19901", and a foreign "Paris, , 75001, France" becomes "Paris, 75001,
            ' France".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0)("Id").ToString()

            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()


            ' Even inside the tax-row block, this expects the filer table to have a row whose
            ' filerId parses as an integer. CInt throws otherwise.
            Dim dt As DataTable = New StateCodeVm().GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString.Trim, CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString))
            ' The state box and state id are filled only when the lookup finds a row and the
            ' recipient country is US. Otherwise both keep their previous text.
            If dt.Rows.Count > 0 AndAlso BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString.ToUpper.Trim = "US" Then
                txtState1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString.ToUpper.Trim
                txtStateIDNo1.Text = dt.Rows(0)("StateID").ToString.Trim
            End If

            ' An account number already in the box is kept. Only an empty box gets the ControlId
            ' from the tax row.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Formats a stored amount for display by stripping commas, parsing with CDec and formatting
    ''' with two decimals, e.g. "1234567.5" gives "1,234,567.50". Empty or whitespace-only input
    ''' gives "", and non-numeric text makes CDec throw.
    ''' </summary>
    Public Function GetNumEmpty(ByVal dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum.Trim) Then
            Return ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            Dim num As Decimal = CDec(dbDataNum)
            Return num.ToString("#,###,###,##0.00")
        End If
    End Function

    ''' <summary>
    ''' Disables the whole control and clears payer, recipient and tax fields. BChange is reset
    ''' last, so any change handlers fired by the clearing do not leave the form marked as edited.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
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
    ''' Clears every tax box and checkbox, plus Vm.TransId. The void box is also disabled.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        txtAmtUnemployment.Text = String.Empty
        txtAmtStateRefunds.Text = String.Empty
        txtBox2TaxYear.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtAmtRTAA.Text = String.Empty
        txtAmtGrants.Text = String.Empty
        txtAmtAgriculture.Text = String.Empty
        txtAmtMarketGain.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtState1.Text = String.Empty
        txtState2.Text = String.Empty
        txtStateIDNo1.Text = String.Empty
        txtStateIDNo2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        chkIsTradeIncome.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
        Vm.TransId = String.Empty
    End Sub


    ''' <summary>
    ''' Same clearing as ResetTaxData, except that it leaves the corrected checkbox, the account
    ''' number and Vm.TransId as they are.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAmtUnemployment.Text = String.Empty
        txtAmtStateRefunds.Text = String.Empty
        txtBox2TaxYear.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtAmtRTAA.Text = String.Empty
        txtAmtGrants.Text = String.Empty
        txtAmtAgriculture.Text = String.Empty
        txtAmtMarketGain.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtState1.Text = String.Empty
        txtState2.Text = String.Empty
        txtStateIDNo1.Text = String.Empty
        txtStateIDNo2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        chkIsTradeIncome.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Try
            ' The path is the application folder, then Vm.StrFolder, then Vm.F1099GInstruction.
            ' Any failure to start it is shown in a message box instead of propagating.
            Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1099GInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1099-G")
        Finally
            ' Runs on success or failure, so the cursor always returns to the default.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Any edit marks the form as changed. This handler and the checkbox one have no Handles
    ''' clause, so they act only on controls they are attached to.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' The sender must be a TextBox, because the cast throws for any other control.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim x As TextBox = CType(sender, TextBox)
        Dim AmtValue As String = x.Text
        ' MaxLength limits only later typing. Text already in the box is not cut to 16 characters.
        x.MaxLength = 16
        AmtValue = Replace(AmtValue, ",", String.Empty)
        ' Commas are removed first so FormatNumber gets a plain number. The corrected checkbox
        ' decides the second argument passed to it.
        If chkIsCorrected.Checked Then
            x.Text = ValidationList.FormatNumber(AmtValue, True)
        Else
            x.Text = ValidationList.FormatNumber(AmtValue, False)
        End If
    End Sub

End Class
