' Shows a Form 1096 summary for the current filer and saves it back through the view model.
' FillData copies the first filer row from DtFiler into both the view model and the text boxes.
' FillTaxData fills the totals from DtTax, and FormatTaxData then formats the amount boxes. The
' form-type checkboxes act like a single choice: checking one records GetFormType and GetFormName
' and asks SetTaxForm for data, and Save reads the screen into the view model, validates it, and
' only then updates using GetFormType.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.BaseIrsFormVm
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1096Uc
    Inherits UserControl

    ''' <summary>
    ''' Creates the recipient and its parent filer, address and phone objects only when they are
    ''' missing, so existing objects are reused. Only row 0 of DtFiler is read, and an empty table
    ''' leaves the screen and view model unchanged.
    ''' </summary>
    Private Sub FillData()
        'Get recipient vm
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If

        'Load any existing data into the screen from the table
        If DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            ' The stored tax id is decrypted before use, and the decrypted value is what later
            ' goes into either the SSN box or the taxpayer number box.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = Utilities.DataEncryption.Decrypt(DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = DtFiler.Rows(0)("EntityName1").ToString()
            txtFilerEntityName1.Text = DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = DtFiler.Rows(0)("CompContactName").ToString()
            txtPersonName.Text = Vm.CurrRecipientVm.ParentFilerVm.ContactPerson
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            Vm.CurrRecipientVm.ParentFilerVm.Email = DtFiler.Rows(0)("CompContactEmail").ToString()
            txtEmailAddress.Text = Vm.CurrRecipientVm.ParentFilerVm.Email
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = DtFiler.Rows(0)("AddressStreetLine1").ToString()

            txtFilerAddressLine1.Text = DtFiler.Rows(0)("AddressStreetLine1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = DtFiler.Rows(0)("AddressStreetLine2").ToString()

            txtFilerAddressLine2.Text = DtFiler.Rows(0)("AddressStreetLine2").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = DtFiler.Rows(0)("AddressPostalCode").ToString()

            ' Upper-casing makes the US check case-insensitive. Any other code inserts the country
            ' name before the postal code: city C, state S, postal P gives "C, S P" for US and "C,
            ' S , Name, P" otherwise.
            Dim sCountry As String = If(UCase(DtFiler.Rows(0)("AddressCountryCode").ToString()) <> "US", ", " & Vm.GetCountry(DtFiler.Rows(0)("AddressCountryCode").ToString()) & ", ", "")

            txtFilerAddressCityStateZip.Text = $"{DtFiler.Rows(0)("AddressCity").ToString()}, {DtFiler.Rows(0)("AddressStateOrProvince").ToString()} {sCountry}{DtFiler.Rows(0)("AddressPostalCode").ToString()}"
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            ' The flag column is compared as text, so it must render as "True" for the id to go
            ' into the SSN box; anything else sends it to the taxpayer number box.
            If DtFiler.Rows(0)("IsTaxIdSSN").ToString() = "True" Then
                txtSSN.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            Else
                txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = DtFiler.Rows(0)("Phone").ToString()
            ' The same phone value fills both the filer phone box and the contact phone box.
            txtFilerPhone.Text = DtFiler.Rows(0)("Phone").ToString()
            txtPhone.Text = DtFiler.Rows(0)("Phone").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.Id = DtFiler.Rows(0)("filerId").ToString()
            Vm.CurrRecipientVm.Id = DtFiler.Rows(0)("id").ToString()
            txtFaxNum.Text = DtFiler.Rows(0)("Fax").ToString()

        End If

    End Sub
    ''' <summary>
    ''' Only the contact and amount boxes are copied here; the filer fields reach the view model
    ''' through FillData instead.
    ''' </summary>
    Private Sub CopyViewToVm()
        Vm.ContactName = txtPersonName.Text.ToString()
        Vm.ContactNum = txtPhone.Text
        Vm.ContactEmail = txtEmailAddress.Text.ToString()
        Vm.ContactFaxNum = txtFaxNum.Text.ToString()
        Vm.TotalAmout = txtTotalAmout.Text
        Vm.Federal = txtFederal.Text
    End Sub

    ''' <summary>
    ''' Returns the validator's messages when there are any and skips the update in that case.
    ''' Otherwise it returns whatever UpdateTaxData returns for the selected form type. CopyViewToVm
    ''' must run first so the validator sees the current screen values.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        CopyViewToVm()

        Dim validateResult = New Validator1096().ValidForm(Vm)
        If validateResult.Count > 0 Then
            Return validateResult
        End If

        Dim result = Vm.UpdateTaxData(GetFormType)
        Return result

    End Function
    Private Sub frm1096_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        'set form back color, fore color
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)

        ' Resets the counter and change flag each time the control loads, then wires the amount
        ' boxes' Leave handlers.
        mintCount = 0
        BChange = False
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear

    End Sub
    Private Sub SetEventHandlers()
        AddHandler txtTotalAmout.Leave, AddressOf AmtBox_Leave
        AddHandler txtFederal.Leave, AddressOf AmtBox_Leave
    End Sub
    ''' <summary>
    ''' Clears the totals and makes them read-only, and unchecks the NEC box.
    ''' </summary>
    Private Sub ResetTaxData()
        txtTotalForm.Text = String.Empty
        txtFederal.Text = String.Empty
        txtTotalAmout.Text = String.Empty
        txtTotalForm.ReadOnly = True
        txtTotalAmout.ReadOnly = True
        txtFederal.ReadOnly = True
        chkNEC.CheckState = CheckState.Unchecked
    End Sub
    Private Sub lblInstruction_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles lblInstruction.Click
        Try
            ' Builds the path from the application folder, the view model's folder name and its
            ' instruction file name, then opens it with Process.Start.
            System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1096Instruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1096")
        Finally
            ' Runs in Finally so the cursor is restored whether or not opening the file failed.
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Shared by both amount boxes through the sender. Commas are removed first so a value that is
    ''' already formatted can be formatted again without its separators getting in the way.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim txtTaxBox As TextBox = CType(sender, TextBox)
        Dim strNumber As String = txtTaxBox.Text
        txtTaxBox.MaxLength = 16
        strNumber = Replace(strNumber, ",", String.Empty)

        txtTaxBox.Text = ValidationList.FormatNumber(strNumber, False)
    End Sub

    ''' <summary>
    ''' Save is enabled only when DtTax has rows. Any exception, such as a DBNull that cannot be
    ''' converted, is shown in a message box rather than raised.
    ''' </summary>
    Private Sub FillTaxData()
        Try
            Dim dataListForm As DataList = TryCast(ParentForm, DataList)
            If DtTax.Rows.Count > 0 Then
                dataListForm.btnSave.Enabled = True
                If DtTax.Rows.Count > 1 Then
                    ' Only the first two rows are combined, and WithNEC comes from row 0. Each value
                    ' is read as a number before adding, so text columns are summed, not joined, and
                    ' amounts keep their cents: 12.75 and 3.50 give 16.25.
                    Dim total As Integer = CInt(DtTax.Rows(0)("totalForms")) + CInt(DtTax.Rows(1)("totalForms"))
                    Dim fedTax As Decimal = CDec(DtTax.Rows(0)("FederalIncomeTaxWithheld")) + CDec(DtTax.Rows(1)("FederalIncomeTaxWithheld"))
                    Dim totalTax As Decimal = CDec(DtTax.Rows(0)("TotalAmount")) + CDec(DtTax.Rows(1)("TotalAmount"))
                    chkNEC.CheckState = If(CType(DtTax.Rows(0)("WithNEC"), Boolean), CheckState.Checked, CheckState.Unchecked)
                    ' The sum is a number and is turned into text on assignment. FormatTaxData is
                    ' what adds the display format afterwards.
                    txtTotalForm.Text = total
                    txtFederal.Text = fedTax
                    txtTotalAmout.Text = totalTax
                Else
                    ' With one row the columns are shown as text as they are, with no numeric
                    ' conversion.
                    txtTotalForm.Text = DtTax.Rows(0)("totalForms").ToString()
                    txtFederal.Text = DtTax.Rows(0)("FederalIncomeTaxWithheld").ToString()
                    txtTotalAmout.Text = DtTax.Rows(0)("TotalAmount").ToString()
                    chkNEC.CheckState = If(CType(DtTax.Rows(0)("WithNEC"), Boolean), CheckState.Checked, CheckState.Unchecked)
                End If
            Else
                dataListForm.btnSave.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Form 1096")
        End Try
    End Sub
    'Set the format for the Amount after reading from database
    Private Sub FormatTaxData()
        ' Only the two amount boxes are formatted; the form count is left as read.
        txtFederal.Text = ValidationList.FormatNumber(txtFederal.Text, False)
        txtTotalAmout.Text = ValidationList.FormatNumber(txtTotalAmout.Text, False)
    End Sub
    ''' <summary>
    ''' Compares boxes by Name. Given a box, it unchecks every other box in the list; given Nothing,
    ''' it unchecks them all.
    ''' </summary>
    Public Sub ResetCheckbox(Optional checkedCb As CheckBox = Nothing)
        For Each cb In _formType
            If Not (checkedCb Is Nothing) Then
                If Not cb.Name = checkedCb.Name Then
                    cb.CheckState = CheckState.Unchecked
                End If
            End If

            If checkedCb Is Nothing Then
                cb.CheckState = CheckState.Unchecked
            End If
        Next
    End Sub

    ''' <summary>
    ''' Disables the control and clears the screen fields only; the view model is left untouched.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerData()
        ResetTaxData()
    End Sub

    Private Sub ResetPayerData()
        txtFilerEntityName1.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtPersonName.Text = String.Empty
        txtPhone.Text = String.Empty
        txtEmailAddress.Text = String.Empty
        txtFaxNum.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtSSN.Text = String.Empty
    End Sub

    Private Sub IrsFormUnFinished_CheckedChanged(sender As Object, e As EventArgs) Handles IrsFormData1099K.CheckedChanged, IrsFormData1098Q.CheckedChanged, IrsFormData1098C.CheckedChanged, IrsFormData1097BTC.CheckedChanged, IrsFormData5498QA.CheckedChanged, IrsFormData1099QA.CheckedChanged, IrsFormData1098F.CheckedChanged, IrsFormData1099SB.CheckedChanged, IrsFormData1099LS.CheckedChanged
        ' These boxes are also in the next handler's list. Any check of one is undone here at
        ' once.
        If sender.CheckState Then sender.CheckState = False
    End Sub
    Private Sub IrsFormData_CheckedChanged(sender As Object, e As EventArgs) Handles IrsFormDataW2g.CheckedChanged, IrsFormData1099G.CheckedChanged, IrsFormData1099Int.CheckedChanged, IrsFormData1099K.CheckedChanged, IrsFormData1098Q.CheckedChanged, IrsFormData1098E.CheckedChanged, IrsFormData1099Div.CheckedChanged, IrsFormData1098C.CheckedChanged, IrsFormData1098.CheckedChanged, IrsFormData1097BTC.CheckedChanged, IrsFormData1098t.CheckedChanged, IrsFormData1099c.CheckedChanged, IrsFormData1099Cap.CheckedChanged, IrsFormData1099b.CheckedChanged, IrsFormData1099S.CheckedChanged, IrsFormData1099Sa.CheckedChanged, IrsFormData5498.CheckedChanged, IrsFormData1099R.CheckedChanged, IrsFormData3921.CheckedChanged, IrsFormData3922.CheckedChanged, IrsFormData5498Esa.CheckedChanged, IrsFormData5498QA.CheckedChanged, IrsFormData5498Sa.CheckedChanged, IrsFormData1099QA.CheckedChanged, IrsFormData1099Q.CheckedChanged, IrsFormData1099Patr.CheckedChanged, IrsFormData1099Oid.CheckedChanged, IrsFormData1099Misc.CheckedChanged, IrsFormData1099Ltc.CheckedChanged, IrsFormData1099A.CheckedChanged, IrsFormData1098F.CheckedChanged, IrsFormData1099SB.CheckedChanged, IrsFormData1099LS.CheckedChanged
        ' The NEC box becomes display-only, since FillTaxData sets it from the data.
        chkNEC.AutoCheck = False
        If sender.CheckState = CheckState.Checked Then
            ' GetFormType is set before ResetCheckbox runs. When the previously chosen box is
            ' unchecked, its name no longer matches GetFormType, so the re-check branch below
            ' leaves it unchecked.
            GetFormType = sender.Name
            ResetCheckbox(sender)
            ' A result of "1" means there is no 1096 data for this form type.
            If SetTaxForm(CType(sender.Name, String), Vm.CurrRecipientVm.ParentFilerVm.Id, 2) = "1" Then
                MsgBox("No 1096 information for this form type.", vbExclamation, "1096")
                ' GetFormType is cleared before unchecking this box so that the Unchecked branch
                ' does not check it again.
                GetFormType = String.Empty
                sender.CheckState = False
            Else

                TryCast(Me.ParentForm, DataList).cbGetEfile.Text = "All"
            End If
            ' This maps the control name to the printed form label; each Case is spelled as its box's
            ' Name. A name with no Case, including an empty GetFormType, leaves GetFormName unchanged.
            Select Case GetFormType
                Case "IrsFormData1098"
                    GetFormName = "1098"
                Case "IrsFormData1098E"
                    GetFormName = "1098-E"
                Case "IrsFormData1098t"
                    GetFormName = "1098-T"
                Case "IrsFormData1099A"
                    GetFormName = "1099-A"
                Case "IrsFormData1099b"
                    GetFormName = "1099-B"
                Case "IrsFormData1099c"
                    GetFormName = "1099-C"
                Case "IrsFormData1099Cap"
                    GetFormName = "1099-CAP"
                Case "IrsFormData1099Div"
                    GetFormName = "1099-DIV"
                Case "IrsFormData1099G"
                    GetFormName = "1099-G"
                Case "IrsFormData1099Int"
                    GetFormName = "1099-INT"
                Case "IrsFormData1099Ltc"
                    GetFormName = "1099-LTC"
                Case "IrsFormData1099Misc"
                    GetFormName = "1099-MISC"
                Case "IrsFormData1099Oid"
                    GetFormName = "1099-OID"
                Case "IrsFormData1099Patr"
                    GetFormName = "1099-PATR"
                Case "IrsFormData1099Q"
                    GetFormName = "1099-Q"
                Case "IrsFormData1099R"
                    GetFormName = "1099-R"
                Case "IrsFormData1099S"
                    GetFormName = "1099-S"
                Case "IrsFormData1099Sa"
                    GetFormName = "1099-SA"
                Case "IrsFormData3921"
                    GetFormName = "3921"
                Case "IrsFormData3922"
                    GetFormName = "3922"
                Case "IrsFormData5498"
                    GetFormName = "5498"
                Case "IrsFormData5498Esa"
                    GetFormName = "5498-ESA"
                Case "IrsFormData5498Sa"
                    GetFormName = "5498-SA"
                Case "IrsFormDataW2g"
                    GetFormName = "W-2G"
            End Select
        ElseIf sender.CheckState = CheckState.Unchecked AndAlso sender.name = GetFormType Then
            sender.CheckState = 1
        End If
    End Sub

End Class
