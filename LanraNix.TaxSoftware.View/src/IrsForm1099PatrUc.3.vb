' Loads and clears the 1099-PATR entry control using the first row of two shared tables:
' BaseIrsFormVm.DtFiler for the payer and BaseIrsFormVm.DtTax for the recipient and amounts.
' FillData copies identity and address columns into Vm.CurrRecipientVm, decrypting tax IDs, and
' mirrors them into the text boxes. FillTaxData loads the amount boxes, formatting each through
' GetNumEmpty. The reset methods blank those boxes. ResetWithoutRecipient also disables the
' control and clears BChange, which TextBox_TextChanged and CheckBox_CheckedChanged set to True.
' AmtBox_Leave reformats an amount when focus leaves it, and chkIsCorrected chooses the formatting
' mode.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.EfileService
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099PatrUc
    Inherits UserControl

    ''' <summary>
    ''' Only row 0 of each table is read. The payer block is skipped when DtFiler has no rows, and
    ''' the recipient block is skipped when DtTax has none, so the boxes for a skipped block keep
    ''' their earlier text.
    ''' </summary>
    Private Sub FillData()

        ' Creating the recipient view model first gives every assignment below a target instead of
        ' Nothing.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = new RecipientVm
        End If
        
        'Fill Payer data
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                ' A missing filer view model is created on demand, as are its address and phone
                ' objects below.
                Vm.CurrRecipientVm.ParentFilerVm = new FilerVm
            End If
            ' The TaxId column holds an encrypted value, and the decrypted form goes to both the
            ' view model and txtTaxpayerNo.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString
            Me.txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a space, so an empty EntityName2 leaves a
            ' trailing space in the box.
            Me.txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            Me.txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            Me.txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            Dim countryName As String
            ' UCase makes the check case-insensitive, so "us" and "US" both suppress the country
            ' part of the address.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then

                countryName = ", " + Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) + ", "
            Else

                countryName = ""
            End If
            ' For a US filer the result is "Austin, TX 78701". For another code it is "City, ST ,
            ' " plus the Vm.GetCountry value, then ", " and the postal code. This line is not
            ' passed through the " ," cleanup that the recipient line gets.
            Me.txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " +
                                                  Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + " " + countryName +
                                                  Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            Me.txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            ' Payer kind, employer kind and filer Id are kept only on the view model, and no box
            ' shows them.
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString

        End If

        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then

            ' ParentCompany and EntityName2 both take the EntityName2 column, and txtCompanyName
            ' shows that value.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            Me.txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany
            ' The recipient TaxId is decrypted the same way as the payer's before it reaches
            ' txtFederalNum.
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString)
            Me.txtFederalNum.Text = Vm.CurrRecipientVm.TaxId
            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString
            Me.txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString
            Me.txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString
            Me.txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString
            Me.txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString
            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString
            Me.txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString
            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString
            Me.txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString
            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString
            ' The test reads the raw column and not the view model. A non-US address puts the
            ' postal code before the country, as in "Paris, IDF, 75001, " plus the Vm.GetCountry
            ' value. A US address gives "Austin, TX 78701".
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString) <> "US" Then
                Dim countryName = ", " + Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                Me.txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() + _
                      ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + _
                       ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() + countryName
            Else
                Me.txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() + _
                     ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + _
                      " " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If

            ' This strips every " ," left by an empty field. For example, a non-US row with an
            ' empty state first builds "Paris, , 75001" and ends as "Paris, 75001".
            Me.txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            ' RecipientId is stored on Vm itself, while the row's Id goes to the current recipient
            ' view model.
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0)("Id").ToString
            ' Unlike the address, Phone is not created here, so it must already exist on
            ' CurrRecipientVm before this line runs.
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()
            ' ControlId is used only as a fallback. A value already in the box, such as one
            ' FillTaxData wrote from AccountNumber, is kept.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                Me.txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString
            End If
        End If

    End Sub

    ''' <summary>
    ''' Blank or whitespace input returns "". Otherwise commas are removed, CDec parses the text,
    ''' and the result is formatted with group separators and two decimals. For example, "1234567.5"
    ''' becomes "1,234,567.50", "0" becomes "0.00" and "12,3" becomes "123.00". Text that CDec
    ''' cannot parse throws.
    ''' </summary>
    Public Function GetNumEmpty(dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum.Trim) Then
            Return ""
        End If
        dbDataNum = Replace(dbDataNum, ",", String.Empty)
        Dim strData = CDec(dbDataNum)
        Return strData.ToString("#,###,###,##0.00")
    End Function

    Public Sub ResetWithoutRecipient()
        ' Disabling the control stops input until a recipient is loaded again.
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' BChange is cleared last because setting Text in the resets can raise the change
        ' handlers, which would set the flag again.
        BChange = False
    End Sub

    ''' <summary>
    ''' Only the text boxes are cleared, and the view model keeps its values.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()

        Me.txtFilerName.Text = String.Empty
        Me.txtFilerAddressLine1.Text = String.Empty
        Me.txtFilerAddressLine2.Text = String.Empty
        Me.txtFilerAddressCityStateZip.Text = String.Empty
        Me.txtFilerPhone.Text = String.Empty
        Me.txtCompanyName.Text = String.Empty
        Me.txtTaxpayerNo.Text = String.Empty
        Me.txtRecipientNameFirst.Text = String.Empty
        Me.txtRecipientNameMiddleInitial.Text = String.Empty
        Me.txtRecipientNameLast.Text = String.Empty
        Me.txtRecipientNameSuffix.Text = String.Empty
        Me.txtFederalNum.Text = String.Empty
        Me.txtRecipientAddressLine1.Text = String.Empty
        Me.txtRecipientAddressLine2.Text = String.Empty
        Me.txtRecipientAddressCityStateZip.Text = String.Empty


    End Sub

    ''' <summary>
    ''' This also unchecks chkIsCorrected and clears the account number and Vm.TransId. chkIsVoid
    ''' stays disabled until FillTaxData finds a tax row.
    ''' </summary>
    Private Sub ResetTaxData()
        Me.chkIsCorrected.CheckState = CheckState.Unchecked
        Me.chkIsVoid.Enabled = False
        Me.chkIsVoid.CheckState = CheckState.Unchecked
        Me.txtAmtPatronage.Text = String.Empty
        Me.txtAmtNonPatronage.Text = String.Empty
        Me.txtAmtPerUnit.Text = String.Empty
        Me.txtAmtFederalTax.Text = String.Empty
        Me.txtAmtRedemption.Text = String.Empty
        Me.txtAmtDomestic.Text = String.Empty
        Me.txtQualifiedPayments.Text = String.Empty
        Me.txtAmtInvestment.Text = String.Empty
        Me.txtAmtWorkCredit.Text = String.Empty
        Me.txtAmtAdjustment.Text = String.Empty
        Me.txtAmtOtherCredits.Text = String.Empty
        Me.txtOtherCredits.Text = String.Empty
        Me.txtAccountNumber.Text = String.Empty
        Me.chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
        Vm.TransId = String.Empty

    End Sub

    ''' <summary>
    ''' This matches ResetTaxData but leaves chkIsCorrected, txtAccountNumber and Vm.TransId
    ''' unchanged.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()

        Me.chkIsVoid.Enabled = False
        Me.chkIsVoid.CheckState = CheckState.Unchecked
        Me.txtAmtPatronage.Text = String.Empty
        Me.txtAmtNonPatronage.Text = String.Empty
        Me.txtAmtPerUnit.Text = String.Empty
        Me.txtAmtFederalTax.Text = String.Empty
        Me.txtAmtRedemption.Text = String.Empty
        Me.txtAmtDomestic.Text = String.Empty
        Me.txtQualifiedPayments.Text = String.Empty
        Me.txtAmtInvestment.Text = String.Empty
        Me.txtAmtWorkCredit.Text = String.Empty
        Me.txtAmtAdjustment.Text = String.Empty
        Me.txtAmtOtherCredits.Text = String.Empty
        Me.txtOtherCredits.Text = String.Empty
        Me.chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked

    End Sub
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click

        ' This opens the instruction file with its associated program, from a folder under the
        ' application directory. If Process.Start throws, that is reported, and the cursor is reset
        ' either way.
        Try
            ' The instruction file's path is built from the application directory, Vm.StrFolder
            ' and Vm.F1099PatrInstruction.
            Diagnostics.Process.Start(My.Application.Info.DirectoryPath + "\" + Vm.StrFolder + "\" +
                                      Vm.F1099PatrInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1099-PATR")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Any text edit marks the form as changed through BChange.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub


    ''' <summary>
    ''' Any checkbox change marks the form as changed the same way.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)

        Dim amtBox = CType(sender, TextBox)
        Dim num As String = amtBox.Text
        ' MaxLength is reset on each leave and limits only later typing, not the text already in
        ' the box.
        amtBox.MaxLength = 16
        ' Commas are removed before formatting so that previously formatted text, such as
        ' "1,234.00", is parsed as a plain number.
        num = Replace(num, ",", String.Empty)
        ' The checked state of chkIsCorrected is passed as the second FormatNumber argument.
        If (chkIsCorrected.Checked = True) Then
            amtBox.Text = ValidationList.FormatNumber(num, True)
        Else
            amtBox.Text = ValidationList.FormatNumber(num, False)
        End If

    End Sub

    Private Sub FillTaxData()

        ' chkIsVoid is enabled only when a tax row exists, which reverses the disabling done by
        ' the reset methods.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            Me.chkIsVoid.Enabled = True
            ' CBool throws if the IsCorrected column holds DBNull or text it cannot convert, and
            ' the same holds for IsVoid and IsSecondTaxIdNoticed below.
            Me.chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString
            ' Vm.TransId comes from the ClientId column.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString
            ' Each amount goes through GetNumEmpty, so an empty column shows as a blank box rather
            ' than "0.00".
            Me.txtAmtPatronage.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtPatronage").ToString)
            Me.txtAmtNonPatronage.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtNonPatronage").ToString)
            Me.txtAmtPerUnit.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtPerUnit").ToString)
            Me.txtAmtFederalTax.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtFederalTax").ToString)
            Me.txtAmtRedemption.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtRedemption").ToString)
            Me.txtAmtDomestic.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtDomestic").ToString)
            Me.txtQualifiedPayments.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtQualifiedPayment").ToString)
            Me.txtAmtInvestment.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtInvestment").ToString)
            Me.txtAmtWorkCredit.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtWorkCredit").ToString)
            Me.txtAmtAdjustment.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtAdjustment").ToString)
            Me.txtAmtOtherCredits.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtOtherCredits").ToString)
            ' The OtherCredits text is trimmed before it is passed to StringUtil.GetLeft with 15.
            Me.txtOtherCredits.Text = StringUtil.GetLeft(BaseIrsFormVm.DtTax.Rows(0)("OtherCredits").ToString.Trim, 15)
            Me.chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            ' This writes AccountNumber before FillData's ControlId fallback can see an empty box,
            ' provided FillTaxData runs first.
            Me.txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString
            Me.chkIsSecondTaxIdNotice.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsSecondTaxIdNoticed")), CheckState.Checked, CheckState.Unchecked)
        End If

    End Sub

End Class
