' Shows one 1099-INT form: it copies the payer from the first row of BaseIrsFormVm.DtFiler and the
' recipient from the first row of BaseIrsFormVm.DtTax into both Vm.CurrRecipientVm and the text
' boxes. The two tax IDs are passed through DataEncryption.Decrypt on the way. The reset routines
' blank the fields, and ResetWithoutRecipient also disables the control. Leave handlers normalize
' amount and alphanumeric boxes, and the change handlers set the BChange flag that
' ResetWithoutRecipient clears.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities

Partial Public Class IrsForm1099IntUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Missing view-model objects are created before they are written, so FillData works on a fresh
    ''' Vm. Each value is stored in the view model first and then shown from there, so the box and
    ''' the model agree.
    ''' </summary>
    Private Sub FillData()

        If Vm.CurrRecipientVm Is Nothing Then _
            Vm.CurrRecipientVm = New RecipientVm
        ' The payer block runs only when DtFiler has rows, and it reads row 0 alone; any further
        ' rows are ignored.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then _
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm

            Vm.CurrRecipientVm.ParentFilerVm.TaxId =
            CStr(DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString()))
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString


            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' Joined with one space, so an empty EntityName2 leaves a trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then _
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString

            Dim strCountry As String
            ' The comparison ignores case, so "us" and "US" both count as domestic.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                ' Non-US codes put the country name from Vm.GetCountry between state and postal
                ' code, for example "City, ST, CountryName, 12345". The US form is "City, ST
                ' 12345".
                strCountry = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                strCountry = " "
            End If

            txtFilerAddressCityStateZip.Text =
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " &
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & strCountry &
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then _
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm

            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString
            ' CInt of the text throws if filerId is blank or not a whole number.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())

        End If

        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then

            ' Both ParentCompany and the recipient's EntityName2 take the tax row's EntityName2,
            ' and the company box shows that value.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany

            Vm.CurrRecipientVm.TaxId = CStr(DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString()))
            txtFederalNum.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString

            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString

            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString

            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString

            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then _
                    Vm.CurrRecipientVm.EntityAddress = New AddressInfo

            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString

            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString

            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString

            ' For non-US recipients the country name goes after the postal code, which differs
            ' from the payer line, where it sits before the postal code.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                Dim strCountryName As String
                strCountryName = ", " & Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                txtRecipientAddressCityStateZip.Text =
                    BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString & ", " &
                    BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString & ", " &
                    BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString & strCountryName

            Else
                txtRecipientAddressCityStateZip.Text =
                    BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString & ", " &
                    BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString & " " &
                    BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString

            End If
            ' Removing every " ," closes the gap an empty field leaves. For example, "Town, ,
            ' 12345" with an empty state becomes "Town, 12345".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            'reloading state values for confrimation on Delete
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())

            'for print only selected recipinet
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString())

            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString

            Dim dtSR As DataTable
            ' The state lookup is keyed by the trimmed recipient state code and by the filer id
            ' from DtFiler row 0.
            dtSR = New StateCodeVm().GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString.Trim(), CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()))
            ' State1 and its ID are filled only if State1 is still blank, the lookup found a row
            ' and the recipient country is US. A value already typed or loaded is kept.
            If txtState1.Text.Trim() = "" AndAlso dtSR.Rows.Count > 0 Then
                If BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString.ToUpper().Trim = "US" Then   '06/2019 : State1, State2 should accept state only for US states
                    txtState1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString.ToUpper().Trim
                    txtStateIDNo1.Text = dtSR.Rows(0)("StateID").ToString.Trim
                End If
            End If
            ' ControlId is a default only; a non-empty account number is left as it is.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString
            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns "" for empty or all-space input. Otherwise it strips commas, converts with CDec and
    ''' formats with grouping and two decimals. For example, "1234567.5" gives "1,234,567.50" and
    ''' ".5" gives "0.50". Text CDec cannot read throws.
    ''' </summary>
    Public Function GetNumEmpty(ByVal dbDataNum As String) As String

        If String.IsNullOrEmpty(dbDataNum.Trim()) Then
            Return ""
        End If

        dbDataNum = Replace(dbDataNum, ",", String.Empty)
        Dim dRes As Decimal = CDec(dbDataNum)
        GetNumEmpty = dRes.ToString("#,###,###,##0.00")

    End Function

    ''' <summary>
    ''' BChange is cleared last, after the fields are emptied, so the control ends unchanged even if
    ''' emptying the boxes raised the change handlers.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()

        BChange = False
    End Sub

    ''' <summary>
    ''' Clears only the payer and recipient display boxes. The view-model values are left as they
    ''' are.
    ''' </summary>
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
    ''' Clears every box and check of the tax part, including the corrected flag, the account number
    ''' and Vm.TransId. chkIsVoid is also left disabled.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked

        txtAccountNumber.Text = String.Empty
        txtPayerRTN.Text = String.Empty
        txtInterestIncome.Text = String.Empty
        txtEarlyWithdrawal.Text = String.Empty
        txtUSSavingsAndTreas.Text = String.Empty
        txtFederalIncome.Text = String.Empty
        txtInvestment.Text = String.Empty
        txtForeignTax.Text = String.Empty
        txtForeignOrUSpossession.Text = String.Empty
        txtTaxExempt.Text = String.Empty
        txtSpecifiedPrivate.Text = String.Empty
        txtMarketDiscount.Text = String.Empty
        txtBondPremium.Text = String.Empty
        txtBondPremiumOnTreasury.Text = String.Empty
        txtBondPremiumOnTaxExempt.Text = String.Empty
        txtTaxExemptAndCUSIPNo.Text = String.Empty

        txtState1.Text = String.Empty
        txtState2.Text = String.Empty
        txtStateIDNo1.Text = String.Empty
        txtStateIDNo2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty

        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked

        Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Differs from ResetTaxData by keeping chkIsCorrected, txtAccountNumber and Vm.TransId. The
    ''' entered amounts and state lines are cleared while the correction state is kept.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()

        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtPayerRTN.Text = String.Empty
        txtInterestIncome.Text = String.Empty
        txtEarlyWithdrawal.Text = String.Empty
        txtUSSavingsAndTreas.Text = String.Empty
        txtFederalIncome.Text = String.Empty
        txtInvestment.Text = String.Empty
        txtForeignTax.Text = String.Empty
        txtForeignOrUSpossession.Text = String.Empty
        txtTaxExempt.Text = String.Empty
        txtSpecifiedPrivate.Text = String.Empty
        txtMarketDiscount.Text = String.Empty
        txtBondPremium.Text = String.Empty
        txtBondPremiumOnTreasury.Text = String.Empty
        txtBondPremiumOnTaxExempt.Text = String.Empty
        txtTaxExemptAndCUSIPNo.Text = String.Empty

        txtState1.Text = String.Empty
        txtState2.Text = String.Empty
        txtStateIDNo1.Text = String.Empty
        txtStateIDNo2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty

        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked

    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The path is the application folder, then StrFolder, then the instruction file name.
        ' Process.Start opens it with the associated program and throws if it cannot, which is
        ' reported, and the cursor is reset either way.
        Try
            Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1099IntInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1099-INT")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Marks the form as edited. BChange stays true until ResetWithoutRecipient sets it back to
    ''' false.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Check changes count as edits the same way text changes do.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' MaxLength is set again on every leave, and the limit applies only to later typing. Commas
    ''' are stripped first so FormatNumber receives the bare number. For example, "1,200" is passed
    ''' as "1200".
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)

        Dim objTextBox As TextBox
        Dim rawAmount As String

        objTextBox = CType(sender, TextBox)
        rawAmount = objTextBox.Text
        objTextBox.MaxLength = 16

        rawAmount = Replace(rawAmount, ",", String.Empty)
        ' The flag given to FormatNumber follows chkIsCorrected, so the same text can format
        ' differently on a corrected form.
        If chkIsCorrected.Checked Then
            objTextBox.Text = ValidationList.FormatNumber(rawAmount, True)
        Else
            objTextBox.Text = ValidationList.FormatNumber(rawAmount, False)
        End If
    End Sub

    ''' <summary>
    ''' Same as AmtBox_Leave except the flag is always True, whatever the corrected box says.
    ''' </summary>
    Private Sub AmtBoxWithZero_Leave(sender As Object, e As EventArgs)

        Dim objTextBox As TextBox
        Dim rawAmount As String

        objTextBox = CType(sender, TextBox)
        rawAmount = objTextBox.Text
        objTextBox.MaxLength = 16

        rawAmount = Replace(rawAmount, ",", String.Empty)
        objTextBox.Text = ValidationList.FormatNumber(rawAmount, True)

    End Sub

    ''' <summary>
    ''' Empty boxes are left untouched. Anything else is replaced by the output of
    ''' StringUtil.AlphaNumericOnly.
    ''' </summary>
    Private Sub AlphaNumeric_Leave(sender As Object, e As EventArgs)

        Dim objTextBox As TextBox
        Dim rawAmount As String

        objTextBox = CType(sender, TextBox)
        rawAmount = objTextBox.Text

        If Not String.IsNullOrEmpty(objTextBox.Text) Then objTextBox.Text = StringUtil.AlphaNumericOnly(rawAmount)

    End Sub

End Class
