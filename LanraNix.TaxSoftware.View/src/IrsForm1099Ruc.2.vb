' Fills the on-screen 1099-R form from the shared filer and tax tables and clears it again.
' FillData reads only the first row of BaseIrsFormVm.DtFiler and DtTax, so those tables must be
' loaded before it runs. Each value is first copied into the view model's current recipient or its
' parent filer, and then shown in a text box. The reset methods blank the boxes and check boxes,
' and the two change handlers set BChange to True so that later edits can be detected.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Ruc
    Inherits UserControl

    ''' <summary>
    ''' Each block runs only when its table has at least one row, and only row 0 is used. Missing
    ''' child objects (recipient, filer, address, filer phone) are created first so the property
    ''' writes below have a target.
    ''' </summary>
    Private Sub FillData()

        If Vm.CurrRecipientVm Is Nothing Then

            Vm.CurrRecipientVm = New RecipientVm

        End If

        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then

                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm

            End If
            ' The stored TaxId is encrypted, so it is decrypted before it reaches the view model
            ' and txtFederalNum.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())

            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()

            Me.txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a single space, so an empty EntityName2 leaves a
            ' trailing space.
            Me.txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then

                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo()

            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            Me.txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            Me.txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()

            Dim strCountry As String
            ' UCase makes the US test case-insensitive. A non-US filer gets the country name
            ' between state and postal code: "Toronto", "ON", "M5V" becomes "Toronto, ON, X, M5V",
            ' where X is whatever GetCountry returns. A US filer gets "Austin, TX 78701".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " + Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) + ", "
            Else
                strCountry = " "
            End If
            Me.txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + strCountry + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode


            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            Me.txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()

        End If

        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then

            ' ParentCompany and EntityName2 both take the tax row's EntityName2, and the company
            ' box shows that value.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Me.txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany

            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())
            Me.txtTaxpayerNo.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            Me.txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()

            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
            Me.txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()

            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            Me.txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()

            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            Me.txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()

            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then

                Vm.CurrRecipientVm.EntityAddress = New AddressInfo()

            End If
            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            Me.txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString()

            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            Me.txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString()
            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()

            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()

            Dim strCountry As String
            ' The recipient line uses a different order from the filer line: for non-US addresses
            ' the country name comes after the postal code, as in "Toronto, ON, M5V, X".
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                strCountry = ", " + Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                Me.txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() + strCountry
            Else
                Me.txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + " " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If
            ' Removing every " ," pair tidies the empty or space-padded parts. Empty state in a
            ' non-US address: "Toronto, , M5V" becomes "Toronto, M5V". A city of "Austin " gives
            ' "Austin , TX 78701", which becomes "Austin TX 78701".
            Me.txtRecipientAddressCityStateZip.Text = Replace(Me.txtRecipientAddressCityStateZip.Text, " ,", "")

            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()

            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0)("Id").ToString()
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()

            ' Looks up the state record using the recipient's trimmed state code and the filer id
            ' from DtFiler row 0.
            Dim dt As DataTable = (New StateCodeVm).GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().Trim, BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())

            ' The state ID and state boxes are filled only when all three hold: the ID box is
            ' still empty, the lookup returned a row, and the recipient's country is US. A value
            ' already typed in is never overwritten.
            If txtStateIdNo1.Text = "" AndAlso dt.Rows.Count > 0 Then
                If BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString().ToUpper().Trim() = "US" Then
                    txtStateIdNo1.Text = dt.Rows(0)("StateID").ToString().Trim()
                    txtState1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().ToUpper().Trim()
                End If
            End If

            ' ControlId serves only as a default; an account number already in the box is kept.
            If String.IsNullOrEmpty(Me.txtAccountNumber.Text) Then
                Me.txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Blank or whitespace-only input returns "". Any other input has its commas stripped and is
    ''' converted with CDec, then formatted with group separators and two decimals. For example,
    ''' "1,234567.5" becomes "1,234,567.50" and "0" becomes "0.00". Text that CDec cannot convert
    ''' raises an exception to the caller.
    ''' </summary>
    Public Function GetNumEmpty(dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum.Trim) Then
            Return ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            Return (CDec(dbDataNum)).ToString("#,###,###,##0.00")
        End If
    End Function
    ''' <summary>
    ''' Disables the control and clears both payer/recipient and tax fields. BChange is reset last
    ''' because clearing text can raise the change handlers, which set it to True; putting the reset
    ''' first would leave the form looking edited.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False

        ResetPayerAndRecipientData()

        ResetTaxData()

        BChange = False
    End Sub
    ''' <summary>
    ''' Clears only the display boxes; the view model's recipient and filer objects keep their
    ''' values.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()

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

    ''' <summary>
    ''' Full clear for a fresh entry. Unlike ResetTaxDataForCorrection, it also empties the account
    ''' number, unchecks chkIsCorrected and blanks Vm.TransId.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked

        ' The void box is both disabled here and unchecked below, so it cannot remain ticked from
        ' a previous record.
        chkIsVoid.Enabled = False

        txtAccountNumber.Text = String.Empty
        txtPercentOther.Text = String.Empty
        txtState2.Text = String.Empty
        txtState1.Text = String.Empty
        txtLocal2.Text = String.Empty
        txtLocal1.Text = String.Empty
        txtLocalDistribution2.Text = String.Empty
        txtLocalDistribution1.Text = String.Empty
        txtLocalTaxWithheld2.Text = String.Empty
        txtLocalTaxWithheld1.Text = String.Empty
        txtStateDistribution2.Text = String.Empty
        txtStateDistribution1.Text = String.Empty
        txtStateIdNo2.Text = String.Empty
        txtStateIdNo1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty

        txtFirstYearOfRoth.Text = String.Empty
        txtAmtTotalContribution.Text = String.Empty
        txtAmtToIRR.Text = String.Empty
        txtYourPercentage.Text = String.Empty
        txtAmtOther.Text = String.Empty
        txtDistributionCode.Text = String.Empty
        txtAmtSecurities.Text = String.Empty
        txtAmtInsurance.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtAmtCapitalGain.Text = String.Empty
        txtAmtGrossDistribution.Text = String.Empty
        txtAmtTaxable.Text = String.Empty

        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsNotDetermined.CheckState = CheckState.Unchecked
        chkIsTotalDistribution.CheckState = CheckState.Unchecked
        chkIsIRASEPSIMPLE.CheckState = CheckState.Unchecked
        chkIsFATCA.CheckState = CheckState.Unchecked
        chkIsVoid.CheckState = CheckState.Unchecked

        dtpPaymentDate.Text = String.Empty

        ' Blanking TransId detaches the form from whatever transaction it last showed.
        Vm.TransId = String.Empty

    End Sub

    ''' <summary>
    ''' Clears the amounts, state/local rows and flags. It leaves txtAccountNumber, chkIsCorrected
    ''' and Vm.TransId untouched, so these carry over while the corrected values are entered.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()

        chkIsVoid.Enabled = False

        txtPercentOther.Text = String.Empty
        txtState2.Text = String.Empty
        txtState1.Text = String.Empty
        txtLocal2.Text = String.Empty
        txtLocal1.Text = String.Empty
        txtLocalDistribution2.Text = String.Empty
        txtLocalDistribution1.Text = String.Empty
        txtLocalTaxWithheld2.Text = String.Empty
        txtLocalTaxWithheld1.Text = String.Empty
        txtStateDistribution2.Text = String.Empty
        txtStateDistribution1.Text = String.Empty
        txtStateIdNo2.Text = String.Empty
        txtStateIdNo1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty

        txtFirstYearOfRoth.Text = String.Empty
        txtAmtTotalContribution.Text = String.Empty
        txtAmtToIRR.Text = String.Empty
        txtYourPercentage.Text = String.Empty
        txtAmtOther.Text = String.Empty
        txtDistributionCode.Text = String.Empty
        txtAmtSecurities.Text = String.Empty
        txtAmtInsurance.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtAmtCapitalGain.Text = String.Empty
        txtAmtGrossDistribution.Text = String.Empty
        txtAmtTaxable.Text = String.Empty

        chkIsNotDetermined.CheckState = CheckState.Unchecked
        chkIsTotalDistribution.CheckState = CheckState.Unchecked
        chkIsIRASEPSIMPLE.CheckState = CheckState.Unchecked
        chkIsFATCA.CheckState = CheckState.Unchecked
        chkIsVoid.CheckState = CheckState.Unchecked

        dtpPaymentDate.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Opens the instruction file at the application folder, then Vm.StrFolder, then
    ''' Vm.F1099RInstruction, using the program the system associates with it. Any failure, such as
    ''' a missing file, is shown in a message box titled "1099-R". Finally restores the default
    ''' cursor on both paths.
    ''' </summary>
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Try
            System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1099RInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1099-R")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Shared handler for text boxes: any text change marks the form as modified through BChange.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)

        BChange = True

    End Sub

    ''' <summary>
    ''' Same as TextBox_TextChanged, but for check boxes.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)

        BChange = True

    End Sub
End Class
