' Loads a W-3 style form control from the filer and tax tables held by BaseIrsFormVm and formats
' their values for display. FillData copies the first filer row into the current recipient's
' parent filer view model and onto the filer text boxes and the kind-of-payer and kind-of-employer
' checkboxes. FillTaxData copies the first tax row into the amount boxes, formatting them with
' GetNumEmpty and showing zero amounts as blank. On load the control applies its colors, clears
' the BChange flag and groups the checkboxes. The change handlers set BChange when they run, and
' amount boxes are reformatted when focus leaves them.
Option Explicit On
Option Strict Off

Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsFormw3Uc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtWages As System.Windows.Forms.TextBox
    Public WithEvents txtDependentCareBenefits As System.Windows.Forms.TextBox
    Public WithEvents txtMedicareWagesTips As System.Windows.Forms.TextBox
    Public WithEvents txtSSWages As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shows the filer tax id after FillData decrypts it. ResetPayerAndRecipientData clears it.
    ''' </summary>
    Public WithEvents txtFilerEIN As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Fill Company Info
    ''' </summary>
    Private Sub FillData(filerId As String)
        ' Builds any missing nested view models (recipient, parent filer, address, phone) before
        ' use, so the assignments below never go through Nothing. CInt(filerId) throws on a
        ' non-numeric id, and this method has no handler for that.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        ' Only row 0 of DtFiler is read. With no rows, the view model and the controls are left as
        ' they were.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If

            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(filerId)
            ' The stored TaxId is decrypted before it is kept on the view model and shown, so
            ' txtFilerEIN displays the plain value.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = CStr(Utilities.DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString()))
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtFilerEIN.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo()
            End If

            'Company Info
            txtFaxNum.Text = BaseIrsFormVm.DtFiler.Rows(0)("Fax").ToString()
            txtEmail.Text = BaseIrsFormVm.DtFiler.Rows(0)("Email").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            Dim country As String
            ' UCase makes the test case-insensitive, so "us" and "US" both add no country. For
            ' City "Austin", state "TX", postal "78701" and country "US", the text is "Austin, TX
            ' 78701". For any other code, the name returned by Vm.GetCountry is wrapped in ", "
            ' and placed between the state and the postal code.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                country = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                country = ""
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & " " & country & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            txtContactPerson.Text = Vm.CurrRecipientVm.ParentFilerVm.ContactPerson

            Vm.CurrRecipientVm.ParentFilerVm.ContactEmail = BaseIrsFormVm.DtFiler.Rows(0)("CompContactEmail").ToString()
            txtEmail.Text = Vm.CurrRecipientVm.ParentFilerVm.ContactEmail

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            txtPhoneNum.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number


            ' The stored string is compared with each enum's description text. The first match
            ' checks one box; if nothing matches, no box changes. Boxes already checked are never
            ' cleared here.
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()

            If Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.Regular_941) Then
                cbIs941.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.Military) Then
                cbIsMilitary.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.Agricultural_943) Then
                cbIs943.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.Annual_944) Then
                cbIs944.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.Railroad_CT1) Then
                cbIsCT1.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.HouseholdEmployer) Then
                cbIsHshld.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.MedicareGovEmp) Then
                cbIsMedicare.CheckState = CheckState.Checked
            End If

            ' Follows the same description-matching rule as the payer kind, over the five
            ' employer-kind boxes.
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()

            If Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = Utilities.EnumUtil.GetEnumDescription(KindOfEmployerEnum.NoneApply) Then
                cbIsNoneApply.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = Utilities.EnumUtil.GetEnumDescription(KindOfEmployerEnum.NonGovt_501c) Then
                cbIs501c.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = Utilities.EnumUtil.GetEnumDescription(KindOfEmployerEnum.StateOrLocal_Non501c) Then
                cbIsStateLocalNon501c.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = Utilities.EnumUtil.GetEnumDescription(KindOfEmployerEnum.StateOrLocal_501c) Then
                cbIsStateLocal501c.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = Utilities.EnumUtil.GetEnumDescription(KindOfEmployerEnum.FederalGovt) Then
                cbIsFederal.CheckState = CheckState.Checked
            End If

            ' Records the raw payer-kind string, even when it matched none of the checkboxes
            ' above.
            _selectedKindOfPayer = Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer
        End If
    End Sub

    Private Sub IrsFormw3UC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Insert code required on object (control) load here.
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        ' BChange is cleared before the handlers are attached and the year label is set, so
        ' loading starts with no pending change.
        BChange = False
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear
        ' Each Load call appends the boxes again. Load normally fires once for a control, so each
        ' list holds each box once.
        LoadCheckBoxes()
    End Sub

    ''' <summary>
    ''' Groups the seven payer boxes into _kindOfPayers and the five employer boxes into
    ''' _kindOfEmployers.
    ''' </summary>
    Private Sub LoadCheckBoxes()

        _kindOfPayers.Add(cbIs941)
        _kindOfPayers.Add(cbIsMilitary)
        _kindOfPayers.Add(cbIs943)
        _kindOfPayers.Add(cbIs944)
        _kindOfPayers.Add(cbIsCT1)
        _kindOfPayers.Add(cbIsHshld)
        _kindOfPayers.Add(cbIsMedicare)

        _kindOfEmployers.Add(cbIsNoneApply)
        _kindOfEmployers.Add(cbIs501c)
        _kindOfEmployers.Add(cbIsStateLocal501c)
        _kindOfEmployers.Add(cbIsStateLocalNon501c)
        _kindOfEmployers.Add(cbIsFederal)

    End Sub
    Private Sub LoadStates()
        ' The combo box is bound only when there are at least two state rows. With zero or one row
        ' it stays unbound. DisplayMember and ValueMember are set before DataSource so the binding
        ' uses them from the start.
        If Vm.DtTaxStates.Rows.Count > 1 Then
            cbbState.DisplayMember = "StateCode"
            cbbState.ValueMember = "Id"
            cbbState.DataSource = Vm.DtTaxStates

        End If
    End Sub

    ''' <summary>
    ''' Fill Tax Data
    ''' </summary>
    Private Sub FillTaxData()
        ' Any conversion error below (a non-numeric amount in CDec, or a non-boolean IsSickPay in
        ' CBool) skips the remaining assignments and is shown in a message box.
        Try

            'Tax Data
            If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
                ' If a tax row exists but its FilerId is empty, neither branch changes any
                ' control, so the previous values stay on screen.
                If Not BaseIrsFormVm.DtTax.Rows(0)("FilerId").ToString() = String.Empty Then
                    Vm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("FilerId").ToString())
                    txtControlNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlNo").ToString()
                    cbIsThirdPartySickPay.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsSickPay")), CheckState.Checked, CheckState.Unchecked)
                    txtTotalNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("W2Num").ToString()
                    txtEstablishmentNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("Establishment").ToString()
                    txtWages.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumWages").ToString())
                    txtFedIncomeTWH.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumFedIncomeTWH").ToString())
                    txtSSWages.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumSSWages").ToString())
                    txtSSTWH.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumSSTWH").ToString())
                    txtMedicareWagesTips.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumMedicareWagesTips").ToString())
                    txtMedicareTWH.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumMedicareTWH").ToString())
                    txtSSTips.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumSSTips").ToString())
                    txtAllocatedTips.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumAllocatedTips").ToString())
                    txtDependentCareBenefits.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumDependentCareBenefits").ToString())
                    txtNonqualifiedPlans.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumNonqualifiedPlans").ToString())
                    ' ThirdPartySickPay and OtherEIN are copied unformatted. The other money
                    ' columns pass through GetNumEmpty.
                    txtThirdPartySickPay.Text = BaseIrsFormVm.DtTax.Rows(0)("ThirdPartySickPay").ToString()
                    txtIncomeBySickPay.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtThirdPartyIncomeTax").ToString())
                    txtOtherEIN.Text = BaseIrsFormVm.DtTax.Rows(0)("OtherEIN").ToString()
                    txtDeferredCompensation.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumDeferred").ToString())
                    ' Val stops at the first comma, so these checks clear only amounts that format
                    ' to zero. "0" becomes "0.00", Val gives 0, and the box is blanked. "1234.5"
                    ' becomes "1,234.50", Val reads 1, and the box is kept.
                    If Val(txtWages.Text) = 0 Then txtWages.Text = String.Empty
                    If Val(txtFedIncomeTWH.Text) = 0 Then txtFedIncomeTWH.Text = String.Empty
                    If Val(txtSSWages.Text) = 0 Then txtSSWages.Text = String.Empty
                    If Val(txtSSTWH.Text) = 0 Then txtSSTWH.Text = String.Empty
                    If Val(txtMedicareWagesTips.Text) = 0 Then txtMedicareWagesTips.Text = String.Empty
                    If Val(txtMedicareTWH.Text) = 0 Then txtMedicareTWH.Text = String.Empty
                    If Val(txtSSTips.Text) = 0 Then txtSSTips.Text = String.Empty
                    If Val(txtAllocatedTips.Text) = 0 Then txtAllocatedTips.Text = String.Empty
                    If Val(txtDependentCareBenefits.Text) = 0 Then txtDependentCareBenefits.Text = String.Empty
                    If Val(txtNonqualifiedPlans.Text) = 0 Then txtNonqualifiedPlans.Text = String.Empty
                    If Val(txtDeferredCompensation.Text) = 0 Then txtDeferredCompensation.Text = String.Empty
                End If
            Else
                ' With no tax row, every tax field is blanked and the sick-pay box is unchecked,
                ' so no values carry over from an earlier load.
                txtControlNumber.Text = String.Empty
                cbIsThirdPartySickPay.CheckState = CheckState.Unchecked
                txtTotalNumber.Text = String.Empty
                txtEstablishmentNumber.Text = String.Empty
                txtWages.Text = String.Empty
                txtFedIncomeTWH.Text = String.Empty
                txtSSWages.Text = String.Empty
                txtSSTWH.Text = String.Empty
                txtMedicareWagesTips.Text = String.Empty
                txtMedicareTWH.Text = String.Empty
                txtSSTips.Text = String.Empty
                txtAllocatedTips.Text = String.Empty
                txtDependentCareBenefits.Text = String.Empty
                txtNonqualifiedPlans.Text = String.Empty
                txtThirdPartySickPay.Text = String.Empty
                txtIncomeBySickPay.Text = String.Empty
                txtOtherEIN.Text = String.Empty
                txtDeferredCompensation.Text = String.Empty
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "W-3")

        End Try
    End Sub

    ''' <summary>
    ''' Null or empty input gives "". Anything else is parsed with CDec using current culture rules
    ''' and formatted with group separators and exactly two decimals: "1234567.891" gives
    ''' "1,234,567.89" and "0" gives "0.00". Non-numeric text throws InvalidCastException to the
    ''' caller.
    ''' </summary>
    Public Function GetNumEmpty(dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum) Then
            Return ""
        Else
            Return CDec(dbDataNum).ToString("#,###,###,##0.00")
        End If
    End Function

    Private Sub lblInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' Opens the instruction file, found under the application folder, with the shell's default
        ' handler. A missing file makes Process.Start throw, which is reported, and the cursor is
        ' reset either way.
        Try
            Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.Fw2Instruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "W-3")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#Region "Control Change Handlers"

    ''' <summary>
    ''' set change status
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        ' This handler has no Handles clause, so it runs only once it is attached at run time with
        ' AddHandler.
        BChange = True
    End Sub

    ''' <summary>
    ''' set change status
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        ' Like the text handler, this runs only once it is attached with AddHandler, since it has
        ' no Handles clause.
        BChange = True
    End Sub

    ''' <summary>
    ''' Format Control Text
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        ' DirectCast throws if the handler is attached to anything other than a TextBox.
        Dim cs = DirectCast(sender, TextBox)
        Dim s As String
        s = cs.Text
        ' MaxLength limits only what the user types. The formatted text assigned on the next line
        ' is not cut to 16 characters.
        cs.MaxLength = 16
        ' The reformat runs on every Leave, so an amount is normalized each time the box loses
        ' focus, even when it was not edited.
        cs.Text = Validation.ValidationList.FormatNumber(s, False)
    End Sub
#End Region

    ''' <summary>
    ''' Only the filer display boxes are cleared. The filer view model and the BChange flag are left
    ''' unchanged.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerEIN.Text = String.Empty
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
    End Sub

End Class
