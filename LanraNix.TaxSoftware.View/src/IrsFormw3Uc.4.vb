' Part of a W-3 entry control: it wires the control's events, copies form fields into the
' IrsFormW3Vm held in Vm, and handles per-field editing behavior. Saving runs in a fixed order:
' Save confirms the sick-pay warning, CopyViewToVm fills Vm, W3Validator checks it, and only then
' does Vm.UpdateTaxData run. Several handlers refuse edits unless the parent DataList form's
' filing-method combo text contains "Paper". Choosing a state reloads tax data through Vm. Phone
' and fax formatting uses _changeCode, which KeyDown writes before TextChanged reads it.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsFormw3Uc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Must run once, since AddHandler stacks and a second call would fire each handler twice.
    ''' Every listed box shares one CheckedChanged or TextChanged handler. Each MouseUp group
    ''' enforces one checked box per group. The sick-pay box runs its handler on MouseUp rather than
    ''' on every change of its checked state.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler cbIs941.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsMilitary.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIs943.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIs944.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsCT1.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsHshld.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsMedicare.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsNoneApply.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIs501c.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsStateLocalNon501c.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsStateLocal501c.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsFederal.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsThirdPartySickPay.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler txtControlNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtContactPerson.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPhoneNum.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFaxNum.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtEmail.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOfficeOnly.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtThirdPartySickPay.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtIncomeBySickPay.TextChanged, AddressOf TextBox_TextChanged

        AddHandler cbIs941.MouseUp, AddressOf cbKindOfPayers_MouseUp
        AddHandler cbIsMilitary.MouseUp, AddressOf cbKindOfPayers_MouseUp
        AddHandler cbIs943.MouseUp, AddressOf cbKindOfPayers_MouseUp
        AddHandler cbIs944.MouseUp, AddressOf cbKindOfPayers_MouseUp
        AddHandler cbIsCT1.MouseUp, AddressOf cbKindOfPayers_MouseUp
        AddHandler cbIsHshld.MouseUp, AddressOf cbKindOfPayers_MouseUp
        AddHandler cbIsMedicare.MouseUp, AddressOf cbKindOfPayers_MouseUp

        AddHandler cbIsNoneApply.MouseUp, AddressOf cbKindOfEmployers_MouseUp
        AddHandler cbIs501c.MouseUp, AddressOf cbKindOfEmployers_MouseUp
        AddHandler cbIsStateLocalNon501c.MouseUp, AddressOf cbKindOfEmployers_MouseUp
        AddHandler cbIsStateLocal501c.MouseUp, AddressOf cbKindOfEmployers_MouseUp
        AddHandler cbIsFederal.MouseUp, AddressOf cbKindOfEmployers_MouseUp

        AddHandler txtIncomeBySickPay.Leave, AddressOf AmtBox_Leave
        AddHandler cbIsThirdPartySickPay.MouseUp, AddressOf cbIsThirdPartySickPay_CheckedChanged

        ' These Click handlers only show the "Paper" warning. They do not change ReadOnly or
        ' Enabled.
        AddHandler txtContactPerson.Click, AddressOf ReadOnly_Click
        AddHandler txtPhoneNum.Click, AddressOf ReadOnly_Click
        AddHandler txtFaxNum.Click, AddressOf ReadOnly_Click
        AddHandler txtEmail.Click, AddressOf ReadOnly_Click
        AddHandler txtOtherEIN.Click, AddressOf ReadOnly_Click
        AddHandler txtEstablishmentNumber.Click, AddressOf ReadOnly_Click
        AddHandler txtControlNumber.Click, AddressOf ReadOnly_Click
        AddHandler txtThirdPartySickPay.Click, AddressOf ReadOnly_Click
        AddHandler txtIncomeBySickPay.Click, AddressOf ReadOnly_Click
    End Sub

    ''' <summary>
    ''' Leaves the control disabled. BChange is cleared last, after the resets have raised the
    ''' control's TextChanged and CheckedChanged handlers.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

    ''' <summary>
    ''' Returns Nothing if the user cancels the warning. Otherwise it returns the validator's
    ''' dictionary: non-empty means errors and nothing is stored. Empty means Vm.UpdateTaxData ran
    ''' and BChange was cleared.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        ' The warning fires only when box 13 or box 14 has text while the sick-pay box is
        ' unchecked. CopyViewToVm would then blank those values.
        If (cbIsThirdPartySickPay.CheckState = CheckState.Unchecked AndAlso (Not String.IsNullOrEmpty(txtThirdPartySickPay.Text) Or Not String.IsNullOrEmpty(txtIncomeBySickPay.Text))) Then
            If MsgBox("Third Party Sick Pay is not checked , so we will not save your value in box 13 and box14." _
                                 , MsgBoxStyle.OkCancel, "Warning") <> MsgBoxResult.Ok Then
                Return Nothing
            End If
        End If
        CopyViewToVm()
        Dim validationMsgs = (New W3Validator).Valid(Vm)
        If validationMsgs.Count > 0 Then
            Return validationMsgs
        End If
        If validationMsgs.Count = 0 Then
            Vm.UpdateTaxData()
            BChange = False
        End If
        Return validationMsgs
    End Function

    ''' <summary>
    ''' Commas are stripped from amounts before they reach Vm, so "1,234.50" becomes "1234.50".
    ''' Plain text fields are copied as typed.
    ''' </summary>
    Private Sub CopyViewToVm()
        Vm.ControlNo = txtControlNumber.Text
        ' Counts Indeterminate as checked, like every other CheckState test in this method.
        Vm.IsThirdPartySickPay = Not cbIsThirdPartySickPay.CheckState = CheckState.Unchecked
        ' The first non-unchecked box in this order wins, so if cbIs941 and cbIsCT1 were both
        ' checked, Regular_941 is stored. With no box checked and sick pay unchecked,
        ' Vm.KindOfPayer keeps its earlier value.
        If cbIs941.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Regular_941)
        ElseIf cbIsMilitary.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Military)
        ElseIf cbIs943.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Agricultural_943)
        ElseIf cbIs944.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Annual_944)
        ElseIf cbIsCT1.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Railroad_CT1)
        ElseIf cbIsHshld.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.HouseholdEmployer)
        ElseIf cbIsMedicare.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.MedicareGovEmp)
        ElseIf Vm.IsThirdPartySickPay Then
            'reset kind of payer to blank when  Is Third-party sick pay checkbox is checked without check other kind of payer
            Vm.KindOfPayer = String.Empty
        End If
        'vm.KindOfEmployer is one 
        If cbIsNoneApply.CheckState <> CheckState.Unchecked Then
            Vm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.NoneApply)
        ElseIf cbIs501c.CheckState <> CheckState.Unchecked Then
            Vm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.NonGovt_501c)
        ElseIf cbIsStateLocalNon501c.CheckState <> CheckState.Unchecked Then
            Vm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.StateOrLocal_Non501c)
        ElseIf cbIsStateLocal501c.CheckState <> CheckState.Unchecked Then
            Vm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.StateOrLocal_501c)
        ElseIf cbIsFederal.CheckState <> CheckState.Unchecked Then
            Vm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.FederalGovt)
        End If

        Vm.Establishment = txtEstablishmentNumber.Text

        ' Unchecked sick pay stores empty strings for both boxes, matching the warning in Save.
        If cbIsThirdPartySickPay.CheckState <> CheckState.Unchecked Then
            Vm.ThirdPartySickPay = txtThirdPartySickPay.Text
            Vm.IncomeBySickPay = txtIncomeBySickPay.Text.Replace(",", String.Empty)
        Else
            Vm.ThirdPartySickPay = String.Empty
            Vm.IncomeBySickPay = String.Empty
        End If

        Vm.OtherEin = txtOtherEIN.Text

        Vm.ContactPerson = txtContactPerson.Text
        Vm.PhoneNum = txtPhoneNum.Text
        Vm.FaxNum = txtFaxNum.Text
        Vm.Email = txtEmail.Text
        Vm.OfficeOnly = txtOfficeOnly.Text

        Vm.Wages = txtWages.Text.Replace(",", String.Empty)
        Vm.FedTax = txtFedIncomeTWH.Text.Replace(",", String.Empty)
        Vm.SsWages = txtSSWages.Text.Replace(",", String.Empty)
        Vm.SsTax = txtSSTWH.Text.Replace(",", String.Empty)
        Vm.MedicareWagesTips = txtMedicareWagesTips.Text.Replace(",", String.Empty)
        Vm.MedicareTax = txtMedicareTWH.Text.Replace(",", String.Empty)
        Vm.SsTips = txtSSTips.Text.Replace(",", String.Empty)
        Vm.AllocatedTips = txtAllocatedTips.Text.Replace(",", String.Empty)
        Vm.DependentCareBenefits = txtDependentCareBenefits.Text.Replace(",", String.Empty)
        Vm.NonqualifiedPlans = txtNonqualifiedPlans.Text.Replace(",", String.Empty)
        Vm.DeferredCompensation = txtDeferredCompensation.Text.Replace(",", String.Empty)
        Vm.StateCode = cbbState.SelectedText
        Vm.StateWages = txtStateWages.Text.Replace(",", String.Empty)
        Vm.StateIncome = txtStateIncome.Text.Replace(",", String.Empty)
        Vm.LocalWages = txtLocalWages.Text.Replace(",", String.Empty)
        Vm.LocalIncome = txtLocalIncome.Text.Replace(",", String.Empty)
        ' This later assignment from cbbState.Text overrides the SelectedText value, so Vm keeps
        ' the combo's full displayed text.
        Vm.StateCode = cbbState.Text
        Vm.TotalW2 = txtTotalNumber.Text
    End Sub


    ''' <summary>
    ''' Replaces Vm with a fresh view model built from _currentRecipientVm, dropping any unsaved
    ''' values. It then blanks every tax field. Each blanking raises that box's TextChanged
    ''' handlers, and the phone formatter returns early on empty text.
    ''' </summary>
    Private Sub ResetTaxData()
        Vm = New IrsFormW3Vm(_currentRecipientVm)
        txtControlNumber.Text = String.Empty
        ResetKindOfPayer()
        ResetKindOfEmployers()
        cbIsThirdPartySickPay.CheckState = CheckState.Unchecked
        txtControlNumber.Text = String.Empty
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
        txtDeferredCompensation.Text = String.Empty
        txtThirdPartySickPay.Text = String.Empty
        txtIncomeBySickPay.Text = String.Empty
        txtOtherEIN.Text = String.Empty
        txtStateId.Text = String.Empty
        txtStateWages.Text = String.Empty
        txtStateIncome.Text = String.Empty
        txtLocalWages.Text = String.Empty
        txtLocalIncome.Text = String.Empty
        txtContactPerson.Text = String.Empty
        txtPhoneNum.Text = String.Empty
        txtFaxNum.Text = String.Empty
        txtEmail.Text = String.Empty
        txtOfficeOnly.Text = String.Empty
        txtTotalNumber.Text = String.Empty
        cbbState.Text = String.Empty
    End Sub
    ''' <summary>
    ''' With no argument, every box in _kindOfPayers is unchecked. With a box passed, only boxes
    ''' whose Text equals that box's Text are unchecked, the passed box included.
    ''' </summary>
    Public Sub ResetKindOfPayer(Optional ByVal checkedCb As CheckBox = Nothing)
        For Each kindOfPayer As CheckBox In _kindOfPayers
            If checkedCb Is Nothing OrElse kindOfPayer.Text = checkedCb.Text Then
                kindOfPayer.CheckState = CheckState.Unchecked
            End If
        Next
    End Sub
    Public Sub ResetKindOfEmployers(Optional ByVal checkedCb As CheckBox = Nothing)
        For Each kindOfEmployer As CheckBox In _kindOfEmployers
            If checkedCb Is Nothing OrElse kindOfEmployer.Text = checkedCb.Text Then
                kindOfEmployer.CheckState = CheckState.Unchecked
            End If
        Next
    End Sub
    ''' <summary>
    ''' TryCast yields Nothing when the parent form is not a DataList, and the member access then
    ''' throws. The control must sit on a DataList.
    ''' </summary>
    Private Sub cbKindOfPayers_MouseUp(sender As Object, e As EventArgs)
        If Not TryCast(ParentForm, DataList).cbGetEfile.Text.Contains("Paper") Then
            ' Inverts the clicked box's Checked value through late binding before showing the
            ' message.
            sender.checked = Not sender.checked
            MsgBox("The 'Paper' filing method must be selected in order to edit this field.",
                   MsgBoxStyle.Exclamation, "W-3")
            Return
        End If
        Dim cb As CheckBox = New CheckBox()
        cb = CType(sender, CheckBox)
        ' Unchecks by matching Text and then checks the clicked box. The clicked box ends up
        ' checked whatever state the click left it in.
        ResetKindOfPayer(cb)
        cb.CheckState = CheckState.Checked
    End Sub
    ''' <summary>
    ''' Same gate and flow as the payer handler, applied to the _kindOfEmployers group.
    ''' </summary>
    Private Sub cbKindOfEmployers_MouseUp(sender As Object, e As EventArgs)
        If Not TryCast(ParentForm, DataList).cbGetEfile.Text.Contains("Paper") Then
            sender.checked = Not sender.checked
            MsgBox("The 'Paper' filing method must be selected in order to edit this field.",
                   MsgBoxStyle.Exclamation, "W-3")
            Return
        End If
        Dim cb As CheckBox = New CheckBox()
        cb = CType(sender, CheckBox)
        ResetKindOfEmployers(cb)
        cb.CheckState = CheckState.Checked
    End Sub
    ''' <summary>
    ''' Wired to MouseUp, not CheckedChanged. It reads the state after the click and sets box 13 and
    ''' box 14 editability to match.
    ''' </summary>
    Private Sub cbIsThirdPartySickPay_CheckedChanged(sender As Object, e As EventArgs)
        If Not TryCast(ParentForm, DataList).cbGetEfile.Text.Contains("Paper") Then
            sender.checked = Not sender.checked
            MsgBox("The 'Paper' filing method must be selected in order to edit this field.",
                   MsgBoxStyle.Exclamation, "W-3")
            Return
        End If
        ' When the sick-pay box is disabled, the two text boxes become read-only, but their
        ' Enabled values are left as they were.
        If cbIsThirdPartySickPay.Enabled Then
            'readonly is true should not edit 
            If cbIsThirdPartySickPay.CheckState <> CheckState.Unchecked Then
                txtThirdPartySickPay.ReadOnly = False
                txtIncomeBySickPay.ReadOnly = False
                txtThirdPartySickPay.Enabled = True
                txtIncomeBySickPay.Enabled = True
            Else
                txtThirdPartySickPay.ReadOnly = True
                txtIncomeBySickPay.ReadOnly = True
                txtThirdPartySickPay.Enabled = False
                txtIncomeBySickPay.Enabled = False
            End If
        Else
            txtThirdPartySickPay.ReadOnly = True
            txtIncomeBySickPay.ReadOnly = True
        End If
    End Sub
    ''' <summary>
    ''' Reformats the entered EIN when focus leaves, so CopyViewToVm stores the formatted text.
    ''' </summary>
    Private Sub txtOtherEIN_Leave(ByVal sender As Object, ByVal e As EventArgs) _
        Handles txtOtherEIN.Leave
        txtOtherEIN.Text = StringUtil.GetFormattedTaxId(txtOtherEIN.Text, False)
    End Sub
    ''' <summary>
    ''' Finds the DtTaxStates row whose Id equals the selected value. It fills the state ID from
    ''' that row and reloads Vm's tax data. A selected value of 0 reloads with blank state and ID.
    ''' </summary>
    Private Sub cbbState_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles cbbState.SelectedIndexChanged

        'show the same row with cbb's value
        For Each dr As DataRow In Vm.DtTaxStates.Rows
            If dr("Id") = cbbState.SelectedValue Then
                txtStateId.Text = dr("StateId").ToString()
                If cbbState.SelectedValue = 0 Then
                    Vm.RetrieveTaxData(_filer, _notEfileFiling, "", "")
                Else
                    Vm.RetrieveTaxData(_filer, _notEfileFiling, cbbState.Text, txtStateId.Text)
                End If
                ' The four state and local boxes are set after FillTaxData, so they end up holding
                ' the matched row's values, passed through GetNumEmpty.
                FillTaxData()
                txtStateIncome.Text = GetNumEmpty(dr("StateTax").ToString)
                txtStateWages.Text = GetNumEmpty(dr("StateWages").ToString)
                txtLocalWages.Text = GetNumEmpty(dr("LocalWages").ToString)
                txtLocalIncome.Text = GetNumEmpty(dr("LocalTax").ToString)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Accepts digits, backspace (Chr(8)) and "." only. Other keys are marked handled so they never
    ''' reach the box.
    ''' </summary>
    Private Sub txtPhone_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) _
        Handles txtPhoneNum.KeyPress, txtFaxNum.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> Chr(8) AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each rule fires at one exact length and only if its separator is absent. Typing 5 gives
    ''' "(5". Reaching "(555" appends ") " to give "(555) ". Reaching "(555) 123" appends "-" to
    ''' give "(555) 123-". Backspace skips all rules, so deleting back past a separator does not
    ''' re-add it. Each insertion moves the caret to the end.
    ''' </summary>
    Private Sub txtPhone_TextChanged(ByVal sender As Object, ByVal e As EventArgs) _
        Handles txtPhoneNum.TextChanged, txtFaxNum.TextChanged
        ' format US-style phone number (nnn) nnn-nnnn
        If Not (_changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text)) Then
            If sender.text.Length = 1 And sender.text.StartsWith("(") = False Then
                sender.text = "(" & sender.text
                sender.SelectionStart = Len(sender.Text)
            End If
            If sender.text.Length = 4 And Len(sender.text) - Len(Replace(sender.text, ") ", "")) = 0 Then
                sender.text = sender.text & ") "
                sender.SelectionStart = Len(sender.Text)
            End If
            If sender.text.Length = 9 And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 0 Then
                sender.text = sender.text & "-"
                sender.SelectionStart = Len(sender.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records the key before TextChanged runs, so the formatter can tell a backspace from typing.
    ''' </summary>
    Private Sub txtPhone_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) _
        Handles txtPhoneNum.KeyDown, txtFaxNum.KeyDown
        _changeCode = e.KeyCode
    End Sub
    ''' <summary>
    ''' Only warns when the filing method is not Paper. It changes no state.
    ''' </summary>
    Private Sub ReadOnly_Click(sender As Object, e As EventArgs)
        If Not TryCast(ParentForm, DataList).cbGetEfile.Text.Contains("Paper") Then
            MsgBox("The 'Paper' filing method must be selected in order to edit this field.",
                   MsgBoxStyle.Exclamation, "W-3")
            Return
        End If
    End Sub
End Class
