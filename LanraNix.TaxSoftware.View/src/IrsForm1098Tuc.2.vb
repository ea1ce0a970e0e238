' Fills and clears the filer, recipient and amount fields of a 1098-T entry control. FillData
' copies the first row of BaseIrsFormVm.DtFiler and of BaseIrsFormVm.DtTax into Vm.CurrRecipientVm
' and its ParentFilerVm, decrypting tax ids along the way. It then copies those values into the
' text boxes, so the model must be filled before the boxes that read from it. There are two reset
' routines: a full one, and a correction one that keeps the corrected flag, the account number and
' Vm.TransId. Edit handlers set BChange, and amount boxes are reformatted through
' ValidationList.FormatNumber when focus leaves them.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities

Partial Public Class IrsForm1098Tuc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtFederalNum As TextBox
    Public WithEvents txtTaxpayerNo As TextBox

    ''' <summary>
    ''' Reads only row 0 of each table. It creates the recipient, parent filer, address and filer
    ''' phone objects when they are Nothing, so the assignments that follow do not dereference
    ''' Nothing.
    ''' </summary>
    Private Sub FillData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If


        ' When DtFiler has no rows, this whole block is skipped and the filer boxes keep whatever
        ' text they already had.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.IsTaxIdSsn = CType(BaseIrsFormVm.DtFiler.Rows(0).Item("IsTaxIdSSN").ToString, Boolean)
            Vm.CurrRecipientVm.ParentFilerVm.BusinessEntityId = (BaseIrsFormVm.DtFiler.Rows(0).Item("Id").ToString)
            ' This value from the Id column is temporary; the last line of the block overwrites Id
            ' with the filerId column.
            Vm.CurrRecipientVm.ParentFilerVm.Id = (BaseIrsFormVm.DtFiler.Rows(0).Item("Id").ToString)
            ' The decrypted tax id is stored in the model, so txtFederalNum later shows it in
            ' plain form.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressPostalCode").ToString
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0).Item("CompKindOfPayer").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0).Item("CompKindOfEmployer").ToString

            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' CountryCode must be set before the city line below is built, because that line
            ' branches on it.
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCountryCode").ToString
            ' The two names are always joined with a space, so an empty EntityName2 leaves a
            ' trailing space, e.g. "North" and "" give "North ".
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1.ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2.ToString

            Dim countryPart As String
            ' UCase makes the test case-insensitive. Any code other than US, including an empty
            ' one, inserts the looked-up country between the state and the postal code, e.g.
            ' "Lyon", "ARA", "FR", "69001" give "Lyon, ARA , <country>, 69001".
            If (UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US") Then
                countryPart = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                countryPart = ""
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & " " & countryPart & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number.ToString

            ' CInt throws if filerId is blank or not numeric, which stops the rest of FillData
            ' from running.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString) 'Set parent filer id to child recipient entity
        End If

        ' When DtTax has no rows, the recipient boxes and the account number are left untouched.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 both come from the EntityName2 column of the tax row.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0).Item("EntityName2").ToString
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0).Item("EntityName2").ToString
            Vm.CurrRecipientVm.IsTaxIdSsn = CType(BaseIrsFormVm.DtTax.Rows(0).Item("IsTaxIdSsn").ToString, Boolean)
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0).Item("TaxId").ToString)
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0).Item("Id").ToString)
            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameFirst").ToString
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameMiddle").ToString
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameLast").ToString
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameSuffix").ToString
            If Vm.CurrRecipientVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.EntityAddress = New AddressInfo
            End If
            Vm.CurrRecipientVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStreetLine1").ToString
            Vm.CurrRecipientVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStreetLine2").ToString
            Vm.CurrRecipientVm.EntityAddress.City = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString
            Vm.CurrRecipientVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.EntityAddress.PostalCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0).Item("Phone").ToString

            txtTaxpayerNo.Text = Vm.CurrRecipientVm.TaxId.ToString
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine1.ToString
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.EntityAddress.AddressLine2.ToString
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString
            ' Vm.RecipientId comes from the RecipientId column, while CurrRecipientVm.Id comes
            ' from the Id column; the two are kept separately.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0).Item("RecipientId").ToString)
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0).Item("Id").ToString)
            Vm.CurrRecipientVm.EntityAddress.CountryCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString
            ' Non-US addresses read "City, State, Postal, Country". US addresses read "City, State
            ' Postal", e.g. "Austin", "TX", "78701" give "Austin, TX 78701".
            If UCase(BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString) <> "US" Then
                Dim countryText As String = ", " & Vm.GetCountry(Vm.CurrRecipientVm.EntityAddress.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString & ", " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString & ", " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString & countryText
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString & ", " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString & " " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString
            End If

            ' Removes a space-comma pair left by an empty part. For example, "Paris, , 75001,
            ' <country>" with a blank state becomes "Paris, 75001, <country>".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            ' An account number the user has already entered is kept; ControlId fills the box only
            ' when it is empty.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("ControlId").ToString
            End If

        End If
    End Sub

    ''' <summary>
    ''' Returns "" for Nothing or an empty string. Otherwise it strips commas, converts the text to
    ''' Decimal and formats it with group separators and two decimals, e.g. "1,234.5" gives
    ''' "1,234.50" and ".5" gives "0.50". Text that cannot convert to Decimal throws.
    ''' </summary>
    Public Function GetNumEmpty(ByVal dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum) Then
            Dim emptyText As String = ""
            Return emptyText
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            Dim formatted As String = CType(dbDataNum, Decimal).ToString("#,###,###,##0.00")
            Return formatted
        End If
    End Function

    ''' <summary>
    ''' The control is disabled and cleared before BChange is reset. Any change events raised by the
    ''' clearing, when those handlers are attached, therefore still leave BChange False.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        Me.ResetTaxData()
        BChange = False
    End Sub

    ''' <summary>
    ''' Clears only what FillData displays. chkIsSsnRecipient is also cleared here, although
    ''' ResetTaxData clears it again.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        chkIsSsnRecipient.CheckState = CheckState.Unchecked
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
    ''' Full reset: it also clears the corrected flag, the account number and Vm.TransId, so the
    ''' next entry starts with no transaction id.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        txtAccountNumber.Text = String.Empty
        chkHalfTime.CheckState = CheckState.Unchecked
        chkIsSsnRecipient.CheckState = CheckState.Unchecked
        chkBegininJanuary.CheckState = CheckState.Unchecked
        chkGraduate.CheckState = CheckState.Unchecked
        chkIsVoid.CheckState = CheckState.Unchecked
        txtQualifiledReceived.Text = String.Empty
        txtAdjustmentsYear.Text = String.Empty
        txtScholarships.Text = String.Empty
        txtInsrefund.Text = String.Empty
        txtAdjustCsholarships.Text = String.Empty
        Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Same as ResetTaxData, but chkIsCorrected, txtAccountNumber and Vm.TransId are left as they
    ''' are, so a correction keeps its account number and transaction id.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkHalfTime.CheckState = CheckState.Unchecked
        chkIsSsnRecipient.CheckState = CheckState.Unchecked
        chkBegininJanuary.CheckState = CheckState.Unchecked
        chkGraduate.CheckState = CheckState.Unchecked
        chkIsVoid.CheckState = CheckState.Unchecked
        txtQualifiledReceived.Text = String.Empty
        txtAdjustmentsYear.Text = String.Empty
        txtScholarships.Text = String.Empty
        txtInsrefund.Text = String.Empty
        txtAdjustCsholarships.Text = String.Empty
    End Sub


    Private Sub lbInstruction_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblInstruction.Click
        Try
            ' Builds the path from the application directory, Vm.StrFolder and
            ' Vm.F1098TInstruction, and opens it through the shell. A missing file or a missing
            ' associated program raises an exception, which is shown in the message box below.
            System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1098TInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1098-T")
        Finally
            ' Runs whether or not the launch failed, so the cursor never stays changed.
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so it runs only for controls it has been attached to with AddHandler.
    ''' It sets BChange to mark unsaved edits.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Meant to be attached to amount boxes. It strips commas and reformats the text, passing
    ''' whether the form is marked corrected. Setting MaxLength to 16 limits later typing but does
    ''' not cut text already in the box.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim txt = CType(sender, TextBox)
        Dim num = txt.Text
        txt.MaxLength = 16
        num = Replace(num, ",", String.Empty)
        If chkIsCorrected.Checked Then
            txt.Text = ValidationList.FormatNumber(num, True)
        Else
            txt.Text = ValidationList.FormatNumber(num, False)
        End If
    End Sub
End Class
