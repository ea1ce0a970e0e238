' Loads one payer and one recipient from the first rows of the shared filer and tax tables into
' the view model and this control's text boxes, and also clears those boxes and reformats amounts.
' FillData copies each column into the view model first and then shows it from there. Tax IDs are
' decrypted on the way in. The TextChanged and CheckedChanged handlers raise the BChange flag, and
' ResetWithoutRecipient lowers it again only after all clearing is done. AmtBox_Leave normalizes
' any amount box when focus leaves it.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Partial Public Class IrsForm1099DivUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses and event wiring can target these box-2 and
    ''' state boxes like the other form fields.
    ''' </summary>
    Public WithEvents txtAmtSec1250Gain As System.Windows.Forms.TextBox
    Public WithEvents txtAmtCollectibles As System.Windows.Forms.TextBox
    Public WithEvents txtState2 As System.Windows.Forms.TextBox
    Public WithEvents txtState1 As System.Windows.Forms.TextBox
    Public WithEvents txtStateIDNo2 As System.Windows.Forms.TextBox
    Public WithEvents txtStateIDNo1 As System.Windows.Forms.TextBox
    Public WithEvents txtStateTaxWithheld2 As System.Windows.Forms.TextBox
    Public WithEvents txtStateTaxWithheld1 As System.Windows.Forms.TextBox
    Public WithEvents txtSection199A As System.Windows.Forms.TextBox

    Private Sub FillData()

        ' CurrRecipientVm is created first because both the filer and the tax branches below write
        ' through it.
        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

            ' Each nested object (parent filer, address, phone) is created only when missing, so
            ' an existing instance is updated in place rather than replaced.
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            ' The stored tax ID is encrypted, so it is decrypted before it reaches the view model
            ' and the visible box.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString

            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString

            Dim strCountry As String
            ' For a non-US filer, the country name from Vm.GetCountry goes between the state and
            ' the postal code with comma separators. A US filer gets a plain layout such as
            ' "Austin, TX 78701".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " + Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) + ", "
            Else
                strCountry = ""
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + " " + strCountry + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString
            ' CInt throws if the filerId column is empty or not numeric.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString)
        End If

        ' Only the first tax row is used. Without one, the recipient boxes keep whatever they
        ' already held.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany

            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString)
            txtFederalNum.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString

            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then Vm.CurrRecipientVm.EntityAddress = New AddressInfo
            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString
            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString

            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString
            Dim strCountry As String
            ' For a non-US recipient the country is appended after the postal code. A US address
            ' gets "City, ST ZIP".
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                strCountry = ", " + Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() +
                ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() + strCountry
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() +
                    ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + " " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If
            ' Removes any space-comma pair left by an empty state. For example, "Paris, , 75001,
            ' France" becomes "Paris, 75001, France", while "Austin, TX 78701" is unchanged.
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")
            ' RecipientId and the row Id are stored separately on the outer view model and on the
            ' current recipient. Both go through CInt, so non-numeric values throw.
            Me.Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString)
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString)
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString
            Dim recipientStateDT As DataTable
            Dim stateCodeVm As New StateCodeVm
            Dim stateId As String
            ' Despite its name, this holds the filer id from the first filer row, which is passed
            ' to the state lookup together with the trimmed recipient state code.
            stateId = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()
            recipientStateDT = stateCodeVm.GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString.Trim(), CInt(stateId))
            ' State 1 and its state ID are prefilled only when the box is still blank, the lookup
            ' returned a row, and the recipient country is US. A value the user already entered is
            ' never overwritten.
            If txtState1.Text.Trim = "" AndAlso recipientStateDT.Rows.Count > 0 AndAlso (BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString().ToUpper().Trim() = "US") Then
                txtState1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().ToUpper().Trim()
                txtStateIDNo1.Text = recipientStateDT.Rows(0)("StateID").ToString.Trim()
            End If

            ' The account number is defaulted from ControlId only when the box is empty, so a
            ' typed account number survives a reload.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns an amount as text with thousands separators and two decimals, or "" for blank or
    ''' whitespace input. For example, "1,234.5" loses its comma, becomes 1234.5 and is shown as
    ''' "1,234.50", and "0.5" gives "0.50". The argument must not be Nothing because Trim is called
    ''' on it. Text that is not numeric makes CDec throw.
    ''' </summary>
    Public Function GetNumEmpty(ByVal dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum.Trim()) Then
            Return ""
        End If
        dbDataNum = Replace(dbDataNum, ",", String.Empty)
        Return CDec(dbDataNum).ToString("#,###,###,##0.00")
    End Function

    ''' <summary>
    ''' Disables the control and clears both the party boxes and the tax boxes. BChange is set last
    ''' so that any change handlers raised by the clearing do not leave the form flagged as changed.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

    ''' <summary>
    ''' Clears only the displayed payer and recipient text. The view model objects that FillData
    ''' populated are left as they are.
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
    ''' Full clear of the tax section: the corrected flag, account number, all amounts, both state
    ''' rows, both check boxes and the view model's TransId. The void box is also disabled.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        txtAmtTotalDividends.Text = String.Empty
        txtAmtQualifiedDividends.Text = String.Empty
        txtAmtTotalCapital.Text = String.Empty
        txtAmtSec1250Gain.Text = String.Empty
        txtAmtSec1202Gain.Text = String.Empty
        txtAmtCollectibles.Text = String.Empty
        txtAmtForeignTax.Text = String.Empty
        txtAmtNonDividend.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtSection199A.Text = String.Empty
        txtAmtExpenses.Text = String.Empty
        txtAmtForeignTax.Text = String.Empty
        txtCountryPossession.Text = String.Empty
        txtAmtCashLiquidation.Text = String.Empty
        txtAmtNonCashLiquidation.Text = String.Empty
        txtAmtExemptInterest.Text = String.Empty
        txtAmtBondInterest.Text = String.Empty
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
    ''' Clears the same amounts, state rows and flags as ResetTaxData, but keeps the corrected check
    ''' box, the account number and Vm.TransId. This lets a corrected form be re-entered against the
    ''' same record.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAmtTotalDividends.Text = String.Empty
        txtAmtQualifiedDividends.Text = String.Empty
        txtAmtTotalCapital.Text = String.Empty
        txtAmtSec1250Gain.Text = String.Empty
        txtAmtSec1202Gain.Text = String.Empty
        txtAmtCollectibles.Text = String.Empty
        txtAmtForeignTax.Text = String.Empty
        txtAmtNonDividend.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtSection199A.Text = String.Empty
        txtAmtExpenses.Text = String.Empty
        txtAmtForeignTax.Text = String.Empty
        txtCountryPossession.Text = String.Empty
        txtAmtCashLiquidation.Text = String.Empty
        txtAmtNonCashLiquidation.Text = String.Empty
        txtAmtExemptInterest.Text = String.Empty
        txtAmtBondInterest.Text = String.Empty
        txtState1.Text = String.Empty
        txtState2.Text = String.Empty
        txtStateIDNo1.Text = String.Empty
        txtStateIDNo2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Opens the instruction document with whatever program the system associates with it. The path
    ''' is built from the application directory, Vm.StrFolder and Vm.F1099DivInstruction.
    ''' </summary>
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Try
            Process.Start(My.Application.Info.DirectoryPath + Chr(92) + Vm.StrFolder + Chr(92) + Vm.F1099DivInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1099-DIV")
        Finally
            ' The cursor is restored whether or not the launch succeeded.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' No Handles clause, so this runs only for boxes attached to it elsewhere. Any edit marks the
    ''' form as changed.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As System.Object, e As System.EventArgs)
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Shared leave handler for amount boxes. The sender is cast to TextBox, so attaching it to
    ''' another control type throws InvalidCastException.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As System.Object, e As System.EventArgs)
        Dim tmpValue As String
        Dim Amt As TextBox = CType(sender, TextBox)
        tmpValue = Amt.Text
        ' The 16-character limit is applied on each leave, so it affects later typing and not the
        ' text already entered.
        Amt.MaxLength = 16
        ' Commas are stripped so that text already shown with separators can be parsed again. The
        ' flag passed to FormatNumber follows the corrected check box.
        tmpValue = Replace(tmpValue, ",", String.Empty)
        If chkIsCorrected.Checked Then
            Amt.Text = ValidationList.FormatNumber(tmpValue, True)
        Else
            Amt.Text = ValidationList.FormatNumber(tmpValue, False)
        End If
    End Sub

End Class
