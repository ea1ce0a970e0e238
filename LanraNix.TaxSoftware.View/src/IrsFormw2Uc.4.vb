' Wires event handlers to the W-2 entry controls, loads a saved record into them and clears them
' again. LoadCbbData fills the four Box 12 code lists, and it has to run before FillTaxData,
' because FillTaxData picks each code by searching the displayed list text. FillTaxData copies the
' first row of BaseIrsFormVm.DtTax into the controls, formats amounts through GetNumEmpty, and
' sets Vm.TransId. When a social security or Medicare wage box loses focus, AutoBox_Leave
' recomputes the matching withheld-tax box from rates and caps held by Vm. ResetWithoutRecipient
' disables the control and empties its fields, and it clears the BChange flag last.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

Partial Public Class IrsFormw2Uc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Payer and recipient boxes that ResetPayerAndRecipientData empties. They are declared
    ''' WithEvents, but SetEventHandlers attaches no handler to them.
    ''' </summary>
    Public WithEvents txtRecipientNameMiddleInitial As TextBox
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents txtFilerName As TextBox
    Public WithEvents txtFilerAddressLine1 As TextBox
    Public WithEvents txtFilerAddressLine2 As TextBox
    Public WithEvents txtFilerAddressCityStateZip As TextBox
    Public WithEvents txtFilerPhone As TextBox
    Public WithEvents txtFilerEIN As TextBox
    Public WithEvents txtRecipientAddressLine1 As TextBox
    Public WithEvents txtRecipientAddressLine2 As TextBox

    ''' <summary>
    ''' Runs when txtSSWages, txtSSTWH or txtMedicareWagesTips loses focus. It is added before
    ''' AmtBox_Leave on each of those boxes, and handlers run in the order added, so it runs first.
    ''' Sender is late bound, so it must expose Text and Name.
    ''' </summary>
    Private Sub AutoBox_Leave(sender As Object, e As EventArgs)
        Dim numValue As Decimal
        ' Blank input counts as zero. Other input is parsed only when FormatNumber accepts the
        ' comma-free text; if FormatNumber rejects it, the value also falls back to zero.
        If String.IsNullOrWhiteSpace(sender.text) Then
            numValue = 0
        Else
            Dim val As String = ValidationList.FormatNumber(sender.text.Replace(",", String.Empty))
            If Not String.IsNullOrWhiteSpace(val) Then
                ' Commas are removed from FormatNumber's result before the Decimal conversion, so
                ' a grouped result still converts.
                val = ValidationList.FormatNumber(sender.text)
                numValue = CType(val.Replace(",", String.Empty), Decimal)
            Else
                numValue = 0
            End If
        End If
        Dim amt As String = ValidationList.FormatNumber(sender.text.Replace(",", String.Empty))
        ' When FormatNumber rejects the text, nothing below runs, and the tax boxes keep their
        ' values.
        If Not String.IsNullOrWhiteSpace(amt) Then
            ' errorAmt is the parsed value reformatted. The cap checks below compare it as a
            ' Double.
            Dim errorAmt As String = ValidationList.FormatNumber(numValue)
            If sender.name = "txtSSWages" AndAlso Not String.IsNullOrEmpty(sender.text) Then
                ' Above the cap, a reminder is shown and the wage box is overwritten with
                ' Vm.SocialWagesAmount. The message text shows Vm.SocialWages, which is a separate
                ' member.
                If Not String.IsNullOrWhiteSpace(errorAmt) AndAlso CDbl(errorAmt) > Vm.SocialWagesAmount Then
                    MsgBox("Social Security Wage (Box 3) + Social Security Tips (Box 7) must not be more than " & Vm.SocialWages, MsgBoxStyle.Information, "Reminder")
                    txtSSWages.Text = ValidationList.FormatNumber(Vm.SocialWagesAmount)
                End If
                ' This runs whether or not the cap applied, so Box 4 is rewritten every time Box 3
                ' is left with accepted text. For illustration, with a rate of 0.5, wages of 1,000
                ' would write 500 in its formatted form.
                txtSSTWH.Text = ValidationList.FormatNumber((Convert.ToDouble(Decimal.Parse(txtSSWages.Text.Replace(",", String.Empty))) * Vm.SocialTaxPercent))
            End If
            ' Box 4 is checked only against Vm.SocialTaxAmount. A value at or under the cap is
            ' kept as typed. A value above it is replaced by wages times rate, or left in place
            ' when the wage box is empty.
            If sender.name = "txtSSTWH" AndAlso Not String.IsNullOrEmpty(sender.text) AndAlso Not String.IsNullOrWhiteSpace(errorAmt) AndAlso CDbl(errorAmt) > Vm.SocialTaxAmount Then
                MsgBox("Social security tax withheld (Box 4) cannot exceed " & Vm.SocialTax, MsgBoxStyle.Information, "Reminder")
                If Not String.IsNullOrEmpty(txtSSWages.Text) Then
                    txtSSTWH.Text = ValidationList.FormatNumber((Convert.ToDouble(Decimal.Parse(txtSSWages.Text.Replace(",", String.Empty))) * Vm.SocialTaxPercent))
                End If
            End If
            ' Medicare tax is recomputed from its wage box each time that box is left with
            ' accepted text; no cap is checked here.
            If sender.name = "txtMedicareWagesTips" AndAlso Not String.IsNullOrEmpty(sender.text) Then
                txtMedicareTWH.Text = ValidationList.FormatNumber((Convert.ToDouble(Decimal.Parse(txtMedicareWagesTips.Text.Replace(",", String.Empty))) * Vm.MedicareTaxPercent))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Attaches every handler in one pass. AddHandler adds a new delegate on each call, so running
    ''' this twice would make every handler fire twice per event.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler cbIsStatutoryEmployee.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsThirdPartySickPay.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsRetirementPlan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbbCodeA.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler cbbCodeB.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler cbbCodeC.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler cbbCodeD.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler txtControlNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtWages.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFedIncomeTWH.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSSWages.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSSTWH.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtMedicareWagesTips.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtMedicareTWH.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSSTips.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAllocatedTips.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtVerificationCode.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDependentCareBenefits.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtNonqualifiedPlans.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtA.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtB.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtC.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtD.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherLine1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherAmt1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherLine2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherAmt2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherLine3.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherAmt3.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateCode1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateCode2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateId1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateId2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateWages1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateWages2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIncomeTax1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIncomeTax2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalWages1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalWages2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalIncomeTax1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalIncomeTax2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalityName1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalityName2.TextChanged, AddressOf TextBox_TextChanged
        ' Only the two state code boxes get the upper-casing Leave handler.
        AddHandler txtStateCode1.Leave, AddressOf StateBox_Leave
        AddHandler txtStateCode2.Leave, AddressOf StateBox_Leave
        ' These AutoBox_Leave lines must stay above the AmtBox_Leave lines for the same boxes to
        ' keep the order in which the two handlers run.
        AddHandler txtSSWages.Leave, AddressOf AutoBox_Leave
        AddHandler txtSSTWH.Leave, AddressOf AutoBox_Leave
        AddHandler txtMedicareWagesTips.Leave, AddressOf AutoBox_Leave
        AddHandler txtWages.Leave, AddressOf AmtBox_Leave
        AddHandler txtFedIncomeTWH.Leave, AddressOf AmtBox_Leave
        AddHandler txtSSWages.Leave, AddressOf AmtBox_Leave
        AddHandler txtSSTWH.Leave, AddressOf AmtBox_Leave
        AddHandler txtMedicareWagesTips.Leave, AddressOf AmtBox_Leave
        AddHandler txtMedicareTWH.Leave, AddressOf AmtBox_Leave
        AddHandler txtSSTips.Leave, AddressOf AmtBox_Leave
        AddHandler txtAllocatedTips.Leave, AddressOf AmtBox_Leave
        AddHandler txtDependentCareBenefits.Leave, AddressOf AmtBox_Leave
        AddHandler txtNonqualifiedPlans.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtA.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtB.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtC.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtD.Leave, AddressOf AmtBox_Leave
        AddHandler txtOtherAmt1.Leave, AddressOf AmtBox_Leave
        AddHandler txtOtherAmt2.Leave, AddressOf AmtBox_Leave
        AddHandler txtOtherAmt3.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateWages1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateWages2.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncomeTax1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncomeTax2.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalWages1.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalWages2.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalIncomeTax1.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalIncomeTax2.Leave, AddressOf AmtBox_Leave
    End Sub

    ''' <summary>
    ''' Upper-cases a state code when its box loses focus, so "ca" becomes "CA". The cast assumes
    ''' the sender is a TextBox, which holds for the two boxes wired to it.
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As EventArgs)
        Dim TheTextBox As TextBox = CType(sender, TextBox)
        Dim val As String = TheTextBox.Text
        TheTextBox.Text = UCase(val)
    End Sub

    ''' <summary>
    ''' Copies row 0 of BaseIrsFormVm.DtTax into the controls. With no rows nothing changes, so the
    ''' earlier contents and the Enabled state of cbIsVoid stay as they were. Assigning Text raises
    ''' TextChanged on boxes already wired by SetEventHandlers, but not Leave, so AutoBox_Leave does
    ''' not recompute loaded amounts.
    ''' </summary>
    Private Sub FillTaxData()
        If (BaseIrsFormVm.DtTax.Rows.Count > 0) Then
            cbIsVoid.Enabled = True
            Me.Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            ' IsVoid goes through its string form, so CBool needs text such as "True" or "False".
            ' The three flags further down convert the raw column value instead.
            cbIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsVoid").ToString()), CheckState.Checked, CheckState.Unchecked)
            txtControlNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlNo").ToString()
            txtWages.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtWages").ToString())
            txtFedIncomeTWH.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtFedIncomeTWH").ToString())
            txtSSWages.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtSSWages").ToString())
            txtSSTWH.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtSSTWH").ToString())
            txtMedicareWagesTips.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtMedicareWagesTips").ToString())
            txtMedicareTWH.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtMedicareTWH").ToString())
            txtSSTips.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtSSTips").ToString())
            txtAllocatedTips.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtAllocatedTips").ToString())
            txtVerificationCode.Text = BaseIrsFormVm.DtTax.Rows(0)("VerificationCode").ToString()
            txtDependentCareBenefits.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtDependentCareBenefits").ToString())
            txtNonqualifiedPlans.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtNonqualifiedPlans").ToString())
            cbbCodeA.SelectedItem = Nothing
            ' FindString matches the start of each item's display text, which is the enum
            ' description. It returns -1 when nothing matches, and that leaves the box with no
            ' selection.
            cbbCodeA.SelectedIndex = cbbCodeA.FindString(BaseIrsFormVm.DtTax.Rows(0)("CodeA").ToString())
            txtAmtA.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtA").ToString())
            cbbCodeB.SelectedIndex = cbbCodeB.FindString(BaseIrsFormVm.DtTax.Rows(0)("CodeB").ToString())
            txtAmtB.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtB").ToString())
            cbbCodeC.SelectedIndex = cbbCodeC.FindString(BaseIrsFormVm.DtTax.Rows(0)("CodeC").ToString())
            txtAmtC.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtC").ToString())
            cbbCodeD.SelectedIndex = cbbCodeD.FindString(BaseIrsFormVm.DtTax.Rows(0)("CodeD").ToString())
            txtAmtD.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtD").ToString())
            ' The check boxes are wired to CheckBox_CheckedChanged, so setting CheckState here
            ' raises that event when the state actually changes.
            cbIsStatutoryEmployee.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsStatutoryEmployee")), CheckState.Checked, CheckState.Unchecked)
            cbIsRetirementPlan.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsRetirementPlan")), CheckState.Checked, CheckState.Unchecked)
            cbIsThirdPartySickPay.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsThirdPartySickPay")), CheckState.Checked, CheckState.Unchecked)
            ' Free-text lines are trimmed. Their amounts are trimmed before GetNumEmpty, so an
            ' all-space value becomes empty and comes back as an empty string.
            txtOtherLine1.Text = BaseIrsFormVm.DtTax.Rows(0)("OtherLine1").ToString().Trim()
            txtOtherAmt1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("OtherAmtLine1").ToString().Trim())
            txtOtherLine2.Text = BaseIrsFormVm.DtTax.Rows(0)("OtherLine2").ToString().Trim()
            txtOtherAmt2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("OtherAmtLine2").ToString().Trim())
            txtOtherLine3.Text = BaseIrsFormVm.DtTax.Rows(0)("OtherLine3").ToString().Trim()
            txtOtherAmt3.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("OtherAmtLine3").ToString().Trim())
            ' State codes are upper-cased on load to match what StateBox_Leave produces when a
            ' code is typed.
            txtStateCode1.Text = BaseIrsFormVm.DtTax.Rows(0)("StateCode1").ToString().ToUpper()
            txtStateCode2.Text = BaseIrsFormVm.DtTax.Rows(0)("StateCode2").ToString().ToUpper()
            txtStateId1.Text = BaseIrsFormVm.DtTax.Rows(0)("StateId1").ToString()
            txtStateId2.Text = BaseIrsFormVm.DtTax.Rows(0)("StateId2").ToString()
            txtStateWages1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtStateWages1").ToString())
            txtStateWages2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtStateWages2").ToString())
            txtStateIncomeTax1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtStateIncome1").ToString())
            txtStateIncomeTax2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtStateIncome2").ToString())
            txtLocalWages1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtLocalWages1").ToString())
            txtLocalWages2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtLocalWages2").ToString())
            txtLocalIncomeTax1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtLocalIncome1").ToString())
            txtLocalIncomeTax2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtLocalIncome2").ToString())
            txtLocalityName1.Text = BaseIrsFormVm.DtTax.Rows(0)("LocalityName1").ToString()
            txtLocalityName2.Text = BaseIrsFormVm.DtTax.Rows(0)("LocalityName2").ToString()
        End If
    End Sub

    ''' <summary>
    ''' Turns a stored amount into display text. Empty input, including a database null whose
    ''' ToString is empty, gives an empty string. Otherwise commas are removed and the Decimal is
    ''' formatted with grouping and two decimals, so "1234.5" gives "1,234.50" and "0" gives "0.00".
    ''' Text that CDec cannot convert raises an exception.
    ''' </summary>
    Function GetNumEmpty(dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum) Then
            Return ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            Return CDec(dbDataNum).ToString("#,###,###,##0.00")
        End If
    End Function

    ''' <summary>
    ''' Puts the control into its blank, disabled state. BChange is set last, after the clears and
    ''' ResetTaxData, so the flag ends False whatever those steps trigger.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

    ''' <summary>
    ''' Empties the payer boxes and the recipient name, SSN and address boxes. Tax amounts and codes
    ''' are left to ResetTaxData.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerEIN.Text = String.Empty
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty

        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientSSN.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Binds each Box 12 combo box to the descriptions of W2Box12CodesEnum. Each item shows its
    ''' Value and yields its Key as SelectedValue. FillTaxData searches this display text, so this
    ''' must run before any record is loaded.
    ''' </summary>
    Private Sub LoadCbbData()
        'Box12
        cbbCodeA.DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of TaxSoftware.Enums.W2Box12CodesEnum)()
        ' DisplayMember and ValueMember name properties of the listed items, so each item must
        ' expose both Key and Value.
        cbbCodeA.DisplayMember = "Value"
        cbbCodeA.ValueMember = "Key"
        cbbCodeB.DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of TaxSoftware.Enums.W2Box12CodesEnum)()
        cbbCodeB.DisplayMember = "Value"
        cbbCodeB.ValueMember = "Key"
        cbbCodeC.DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of TaxSoftware.Enums.W2Box12CodesEnum)()
        cbbCodeC.DisplayMember = "Value"
        cbbCodeC.ValueMember = "Key"
        cbbCodeD.DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of TaxSoftware.Enums.W2Box12CodesEnum)()
        cbbCodeD.DisplayMember = "Value"
        cbbCodeD.ValueMember = "Key"

    End Sub
End Class
