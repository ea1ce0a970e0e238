' Loads the first filer row and the first tax row from BaseIrsFormVm into the current recipient's
' view model and mirrors the values into the form's text boxes. Other routines clear the payer,
' recipient and tax fields, format amount entries and open the instruction file. The BChange flag
' is shared state: the text and check change handlers set it, and ResetWithoutRecipient clears it
' after emptying the fields. FillData and the reset routines both work through Vm.CurrRecipientVm,
' so FillData first makes sure that object exists.
Imports System
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities

Partial Public Class IrsForm5498Uc
    Inherits System.Windows.Forms.UserControl

    Private Sub FillData()
        ' A recipient view model is created on demand so that every assignment below has an object
        ' to write into, even on the first load.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If

        ' Only row 0 of DtFiler is read, and any further rows are ignored. With no rows, the filer
        ' part of the view model and the filer text boxes keep whatever they already held.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If

            ' TaxId is stored encrypted in the table and is decrypted before it reaches both the
            ' view model and the text box.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = Utilities.DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            Dim strCountry As String = ""
            ' Only non-US addresses get a country name. For City "Austin", State "TX", Code "US",
            ' Postal "78701" the line reads "Austin, TX 78701". For a non-US code it becomes City,
            ' State, then ", <country>, " and then Postal.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & " " & strCountry & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If

            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number


            ' These three values go only to the view model and have no text box on this control.
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()
        End If

        'Recipient information
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then

            'Set recipient info
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            ' ParentCompany on the line above and EntityName2 here both take the same EntityName2
            ' column.
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.TaxId = Utilities.DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())
            Me.txtFederalNum.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()

            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.EntityAddress = New AddressInfo()
            End If
            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString()
            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString()
            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()

            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            ' For a non-US recipient the country goes last, after the postal code. A US recipient
            ' gets the usual "City, ST 12345" layout.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                Dim strCountry = ", " & Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)

                Me.txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() &
                ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() & strCountry

            Else
                Me.txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() &
                " " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If
            ' Removing every " ," collapses gaps left by empty parts. For City "Reno", an empty
            ' state and Postal "89501" in the non-US branch, "Reno, , 89501" becomes "Reno,
            ' 89501".
            txtRecipientAddressCityStateZip.Text = Replace(Me.txtRecipientAddressCityStateZip.Text, " ,", "")
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0)("Id").ToString()
            ' Unlike the filer's Phone, the recipient's Phone object is not created here, so it
            ' must already exist.
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()
            ' An account number the user has already entered is kept. ControlId fills the box only
            ' when it is empty.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            End If
        End If
    End Sub

#Region "Tab funct"

    ''' <summary>
    ''' Formats a numeric string with thousands separators and two decimals, for example "1234567.5"
    ''' becomes "1,234,567.50" and "0" becomes "0.00". Empty or whitespace-only input returns "".
    ''' The argument must not be Nothing, because Trim is called on it. Text that is not numeric
    ''' after the commas are removed makes CDec throw.
    ''' </summary>
    Public Function GetNumEmpty(ByVal dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum.Trim) Then
            Return ""
        Else
            ' Commas are removed first so that already-formatted input such as "1,000" parses as
            ' 1000 instead of depending on culture grouping rules.
            dbDataNum = Replace(dbDataNum, ",", String.Empty)  'remove commas
            Return CDec(dbDataNum).ToString("#,###,###,##0.00")
        End If

    End Function
#End Region

    ''' <summary>
    ''' Disables the control and empties every payer, recipient and tax field.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False

        ResetPayerAndRecipientData()
        ResetTaxData()
        ' The flag is cleared last, so that any change signalled while the fields were being
        ' emptied does not count as a user edit.
        BChange = False
    End Sub


    ''' <summary>
    ''' Clears only the text boxes. The filer and recipient view model objects keep their values.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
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
    ''' Besides the amounts, this also clears the corrected box, the account number and Vm.TransId,
    ''' which ResetTaxDataForCorrection leaves alone.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        ' The void box is both unchecked and disabled, so it cannot be set again until other code
        ' enables it.
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        txtAmtIraContributions.Text = String.Empty
        txtAmtRollover.Text = String.Empty
        txtAmtRothIraConversion.Text = String.Empty
        txtAmtRecharacterized.Text = String.Empty
        txtAmtFairMarket.Text = String.Empty
        txtAmtLifeInsurance.Text = String.Empty
        chkIsIRA.Checked = False
        chkIsSEP.Checked = False
        chkIsSIMPLE.Checked = False
        chkIsRothIRA.Checked = False
        txtAmtSEP.Text = String.Empty
        txtAmtSIMPLE.Text = String.Empty
        txtAmtRothIRA.Text = String.Empty
        chkIsRMD.Checked = False
        dptDateRMD.Text = String.Empty
        txtAmtRMD.Text = String.Empty
        txtAmtPostponed.Text = String.Empty
        txtYearPostponed.Text = String.Empty
        txtCodePostponed.Text = String.Empty
        txtAmtRepayments.Text = String.Empty
        txtCodeRepayments.Text = String.Empty
        txtAmtAssetFairMarket.Text = String.Empty
        txtCodeAsset.Text = String.Empty
        Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Same clearing as ResetTaxData except that chkIsCorrected, txtAccountNumber and Vm.TransId
    ''' keep their values, so the corrected-form state and account identity stay in place while the
    ''' amounts and codes are re-entered.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()

        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAmtIraContributions.Text = String.Empty
        txtAmtRollover.Text = String.Empty
        txtAmtRothIraConversion.Text = String.Empty
        txtAmtRecharacterized.Text = String.Empty
        txtAmtFairMarket.Text = String.Empty
        txtAmtLifeInsurance.Text = String.Empty
        chkIsIRA.Checked = False
        chkIsSEP.Checked = False
        chkIsSIMPLE.Checked = False
        chkIsRothIRA.Checked = False
        txtAmtSEP.Text = String.Empty
        txtAmtSIMPLE.Text = String.Empty
        txtAmtRothIRA.Text = String.Empty
        chkIsRMD.Checked = False
        dptDateRMD.Text = String.Empty
        txtAmtRMD.Text = String.Empty
        txtAmtPostponed.Text = String.Empty
        txtYearPostponed.Text = String.Empty
        txtCodePostponed.Text = String.Empty
        txtAmtRepayments.Text = String.Empty
        txtCodeRepayments.Text = String.Empty
        txtAmtAssetFairMarket.Text = String.Empty
        txtCodeAsset.Text = String.Empty
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The file at the application folder\StrFolder\F5498Instruction is opened with its
        ' associated program. The cursor goes back to default either way, and Start
        ' throws if the file cannot be opened.
        Try
            System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F5498Instruction)
        Catch ex As Exception
            ' The exception message is shown with "5498" as the title instead of being passed on
            ' to the caller.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "5498")
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Any text edit sets BChange. ResetWithoutRecipient clears it again.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub


    ''' <summary>
    ''' Check box changes set the same BChange flag as text edits.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' The sender must be a TextBox, or DirectCast throws. Commas are removed before formatting, so
    ''' re-entering a box that already shows "1,000.00" does not feed grouped text back into
    ''' FormatNumber.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)

        Dim tb As TextBox = DirectCast(sender, TextBox)
        Dim strTextValue As String = tb.Text
        ' The length limit is applied on leaving, so it restricts later typing in this box but
        ' does not shorten text that is already there.
        tb.MaxLength = 16
        strTextValue = Replace(strTextValue, ",", String.Empty)
        ' The second FormatNumber argument follows chkIsCorrected, so the same input can format
        ' differently on a corrected form.
        If chkIsCorrected.Checked = True Then
            tb.Text = Validation.ValidationList.FormatNumber(strTextValue, True)
        Else
            tb.Text = Validation.ValidationList.FormatNumber(strTextValue, False)
        End If

    End Sub
End Class
