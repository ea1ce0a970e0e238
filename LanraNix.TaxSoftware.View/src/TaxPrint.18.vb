' Wires a tax-form print dialog's copy choices to its other controls. Each copy option button
' (optA–optD, optB2, opt1) mirrors its state into a matching copy check box. The handlers also
' show, hide and clear the print-instructions and total check boxes by form and printer type, and
' pick SSN truncation and ACA layout through TruncateSsn and FormatAca. The tax-form combo handler
' maps the chosen form description to a form option button, a data table name kept in
' _taxFormTable and the 1096 option. It then relabels the copy options, refreshes the lists,
' alignment and twip values, and rebuilds the UI through SetupTaxPrintUi.
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

Partial Class TaxPrint
    Inherits Form

    ''' <summary>
    ''' Enables the four lettered copies and their option buttons and disables the numbered copies 1
    ''' and 2. Their captions are still refreshed from a new PrintTaxForms, so they read correctly
    ''' once ExtraCopies enables them.
    ''' </summary>
    Public Sub BasicCopies()
        Dim vm As New PrintTaxForms
        chkA.Enabled = True
        chkB.Enabled = True
        chkC.Enabled = True
        chkD.Enabled = True
        chk1.Enabled = False
        chk2.Enabled = False
        chk1.Text = vm.Copy1
        chk2.Text = vm.Copy2
        optA.Enabled = True
        optB.Enabled = True
        optC.Enabled = True
        optD.Enabled = True
        opt1.Enabled = False
        opt2.Enabled = False
    End Sub

    ''' <summary>
    ''' Enables only the numbered copies and hides chkB2. It never touches the lettered controls, so
    ''' it adds to whatever state BasicCopies left rather than replacing it.
    ''' </summary>
    Public Sub ExtraCopies()
        Dim vm As New PrintTaxForms
        chk1.Enabled = True
        chk2.Enabled = True
        opt1.Enabled = True
        opt2.Enabled = True
        chk1.Text = vm.Copy1
        chk2.Text = vm.Copy2
        chkB2.Visible = False
    End Sub

    ''' <summary>
    ''' Clears every copy check box and option button, then hides all six option buttons, so callers
    ''' must make them visible again before a copy can be picked. Unchecking an option that was
    ''' checked raises its CheckedChanged handler below, which unchecks the mirrored box and may
    ''' call TruncateSsn or FormatAca.
    ''' </summary>
    Public Sub UnchkCopies()
        chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkB.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkC.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkD.CheckState = System.Windows.Forms.CheckState.Unchecked
        chk1.CheckState = System.Windows.Forms.CheckState.Unchecked
        chk2.CheckState = System.Windows.Forms.CheckState.Unchecked
        optA.Checked = False
        optB.Checked = False
        optC.Checked = False
        optD.Checked = False
        opt1.Checked = False
        opt2.Checked = False
        optA.Visible = False
        optB.Visible = False
        optC.Visible = False
        optD.Visible = False
        opt1.Visible = False
        opt2.Visible = False
    End Sub
    ''' <summary>
    ''' Shows a test-print notice when _testPrint asks for one, plus an EfileMsg window, both beside
    ''' this form. The OpenForms checks keep repeated combo changes from opening a second copy of
    ''' either window.
    ''' </summary>
    Private Sub CheckDisplayTestPrint()

        Dim vm As New PrintTaxForms

        Dim frmMsg As RollOverMsg
        Dim checkCountMsg As EfileMsg

        If _testPrint.CheckTestPrint() = True Then
            If Application.OpenForms.OfType(Of RollOverMsg).Count = 0 Then

                frmMsg = New RollOverMsg With {
                    .Text = vm.TestPrintTitle
                }

                ' Reuses the roll-over message form for test printing: only the test-print picture
                ' shows and OK is hidden, so Close is the only button.
                frmMsg.picEfileMsg.Visible = False
                frmMsg.pnlEfileACAmsg.Visible = False
                frmMsg.picTestPrint.Visible = True
                frmMsg.picTestPrint.Left = 2
                frmMsg.cmdClose.Text = "Close"
                frmMsg.cmdOK.Visible = False
                frmMsg.Size = New Size(460, 260)
                frmMsg.Show()
                ' Left is assigned after Show because this window keeps its default start
                ' position; the EfileMsg below sets a manual start position before positioning
                ' instead.
                frmMsg.Left = Me.Width + 1
            End If
        End If

        If Application.OpenForms.OfType(Of EfileMsg).Count = 0 Then
            checkCountMsg = New EfileMsg
            checkCountMsg.StartPosition = FormStartPosition.Manual
            checkCountMsg.Left = Me.Width + 1
            ' RollOverMsg here is the form's default instance, and its height plus one pixel sets
            ' the top of this window.
            checkCountMsg.Top = RollOverMsg.Height + 1
            ' Shares this form's MDI parent so the message opens inside the same MDI host.
            checkCountMsg.MdiParent = MdiParent
            ' The AcaBasic edition shows Panel2 at height 175; every other edition shows Panel1 at
            ' height 215.
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.AcaBasic Then
                checkCountMsg.Panel2.Visible = True
                checkCountMsg.Height = 175
            Else
                checkCountMsg.Panel1.Visible = True
                checkCountMsg.Height = 215
            End If
            checkCountMsg.Show()
        End If
    End Sub

    ''' <summary>
    ''' Runs whenever the chosen tax form changes and drives the rest of the dialog's setup from
    ''' that choice.
    ''' </summary>
    Private Sub cboTaxForm_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTaxForm.SelectedValueChanged
        Dim Result As Boolean
        ' While the payer box still holds the placeholder text, the combo is reset to its own
        ' placeholder and the frames are disabled. The handler stops here, so no form, table or
        ' copy setup happens without a payer.
        If txtCompList.Text = _vm.SelectPayer Then 'Default Select Company
            cboTaxForm.Text = _vm.SelectTaxForm
            Result = False
            EnableFrames(Result)
            Exit Sub
        End If
        Result = True
        EnableFrames(Result)
        ' Test-print and e-file messages are skipped while a continuation print is checked.
        If chkContinuation.Checked = False Then
            CheckDisplayTestPrint()
        End If
        lstPayees.Enabled = True
        ' Compares the combo text with each form's enum description. For example, matching
        ' IrsFormType._1099r checks opt99R, enables opt1096 and sets _taxFormTable to
        ' "IrsFormData1099R". The W-2, W-3, W-2c and W-3c branches set no table name and leave
        ' opt1096 alone, and text that matches nothing changes none of these controls, so
        ' _taxFormTable keeps its previous value in those cases.
        If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2) Then
            optW2.Checked = True
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W3) Then
            optW3.Checked = True
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2c) Then
            optW2C.Checked = True
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W3C) Then
            optW3C.Checked = True
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099a) Then
            opt99A.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099A"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099b) Then
            opt99B.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099B"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099c) Then ' Fix Value 1099-C
            opt99C.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099C"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099cap) Then
            opt99CAP.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099Cap"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099div) Then ' Fix Value 1099-Div
            opt99DIV.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099Div"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099g) Then
            opt99G.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099G"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099int) Then ' Fix Value 1099-Int
            opt99INT.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099Int"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099ltc) Then
            opt99LTC.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099Ltc"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099misc) Then ' Fix Value 1099-Misc
            opt99MISC.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099Misc"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099oid) Then ' Fix Value 1099-OID
            opt99OID.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099Oid"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099patr) Then
            opt99PATR.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099Patr"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099q) Then
            opt99Q.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099Q"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099r) Then
            opt99R.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099R"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099s) Then
            opt99S.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099S"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099sa) Then
            'Refer to 1099SA
            opt99MSA.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1099Sa"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._3921) Then
            opt3921.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData3921"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._3922) Then
            opt3922.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData3922"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._5498) Then ' Fix Value 5498
            opt5498.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData5498"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._5498esa) Then ' Fix Value 5498-ESA
            opt5498ESA.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData5498Esa"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._5498sa) Then
            opt5498MSA.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData5498Sa"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2g) Then
            optW2G.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormDataW2G"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1098) Then
            opt98.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1098"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1098e) Then
            opt98E.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1098E"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1098t) Then
            opt98T.Checked = True
            opt1096.Enabled = True
            _taxFormTable = "IrsFormData1098T"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095B) Then
            opt1095B.Checked = True
            opt1096.Enabled = False
            _taxFormTable = "IrsFormData1095B"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095C) Then
            opt1095C.Checked = True
            opt1096.Enabled = False
            _taxFormTable = "IrsFormData1095C"
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094B) Then
            ' The 1094 forms disable the 1096 option and set no table name, so the previous
            ' _taxFormTable remains.
            opt1094B.Checked = True
            opt1096.Enabled = False
        ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094C) Then
            opt1094C.Checked = True
            opt1096.Enabled = False
        End If

        ' The label set depends on whether this window's caption contains "ACA", not on which form
        ' was selected.
        If Text.Contains("ACA") Then
            LabelPrintAca()
        Else
            LabelPrintTfp()
        End If

        ' An ACA caption or any 1095/1094 form relabels copies A–C for IRS, employee and employer
        ' and turns ACA copy selection on. If this test fails, the ElseIf test is always true, so
        ' every selection reaches one of the two CopySelectionForAca calls.
        If Text.Contains("ACA") OrElse
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095B) OrElse
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095C) OrElse
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094B) OrElse
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094C) Then
            optA.Text = _vm.CopyIrs
            optB.Text = _vm.CopyEmployee
            optC.Text = _vm.CopyEmployer
            Result = True
            CopySelectionForAca(Result)
        ElseIf cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1095B) AndAlso
            cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1095C) AndAlso
            cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1094B) AndAlso
            cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1094C) Then
            Result = False
            CopySelectionForAca(Result)
        End If
        ' The lists, alignment and twip values are refreshed after the form is known, and the
        ' count of printed items is then shown.
        ResetListboxes()
        DisplayFormAlignment()
        CalculateTwip()
        txtPrinted.Text = lstPrinted.Items.Count

        ' Runs last so the UI setup sees every option, label and table name set above.
        SetupTaxPrintUi()
    End Sub

    ''' <summary>
    ''' Mirrors copy A into chkA and reapplies the ACA layout for the current form. sender is an
    ''' Object, so .checked is resolved by late binding.
    ''' </summary>
    Private Sub optA_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optA.CheckedChanged
        Dim Result As Boolean
        optLandscape.Checked = False
        If sender.checked Then
            chkA.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        ' FormatAca gets True for any 1095 or 1094 form and False otherwise, so every change of
        ' copy A resets the layout.
        If opt1095B.Checked Or opt1095C.Checked OrElse opt1094B.Checked OrElse opt1094C.Checked Then
            Result = True
            FormatAca(Result)
        Else
            Result = False
            FormatAca(Result)
        End If
        ' For ACA forms, choosing copy A makes it the only checked copy among A–C and forces
        ' landscape with portrait disabled. Clearing A only re-enables portrait; landscape was
        ' already cleared at the top.
        If opt1095B.Checked OrElse opt1095C.Checked OrElse opt1094B.Checked OrElse opt1094C.Checked Then
            If sender.checked Then
                chkA.CheckState = System.Windows.Forms.CheckState.Checked
                chkB.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkC.CheckState = System.Windows.Forms.CheckState.Unchecked
                optLandscape.Checked = True
                optPortrait.Enabled = False
                fraOrientation.Visible = True
            Else
                optPortrait.Enabled = True
            End If
        End If
        ' Copy A always turns SSN truncation off.
        Result = False
        TruncateSsn(Result)
    End Sub
    ''' <summary>
    ''' Mirrors copy B into chkB. The instructions and total boxes are hidden and cleared first, and
    ''' the rules below decide whether instructions reappear.
    ''' </summary>
    Private Sub optB_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optB.CheckedChanged
        Dim Result As Boolean
        optLandscape.Checked = False
        chkPrintInstructions.Visible = False
        chkPrintInstructions.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkTotal.Visible = False
        chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
        If sender.Checked Then
            chkB.CheckState = System.Windows.Forms.CheckState.Checked
        Else
            chkB.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
        ' A laser printer with copy B shows instructions. For W-2 and 1099-R, copy C with a laser
        ' printer shows them too.
        If optLaser.Checked And optB.Checked Then
            chkPrintInstructions.Visible = True
        End If
        If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2) Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099r) Then
            If optLaser.Checked AndAlso (optC.Checked Or optB.Checked) Then
                chkPrintInstructions.Visible = True
            End If
        End If
        ' The 1094 forms never show instructions, overriding the two rules above.
        If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094B) Then
            chkPrintInstructions.Visible = False
        End If
        If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094C) Then
            chkPrintInstructions.Visible = False
        End If
        ' For ACA forms, choosing copy B makes it the only checked copy among A–C and shows the
        ' orientation frame.
        If opt1095B.Checked Or opt1095C.Checked Or opt1094B.Checked Or opt1094C.Checked Then
            If sender.Checked Then
                chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkB.CheckState = System.Windows.Forms.CheckState.Checked
                chkC.CheckState = System.Windows.Forms.CheckState.Unchecked
                fraOrientation.Visible = True
            Else

                chkB.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
        End If
        ' Only 1095 forms reapply the ACA layout here. Nothing passes False, so other forms keep
        ' the previous layout.
        If opt1095B.Checked Or opt1095C.Checked Then
            Result = True
            FormatAca(Result)
        End If
        ' With copy B chosen, SSNs are truncated for the 1095, 1098, 1099 and 5498 families. For
        ' W-2, W-2G, 3921, 3922 or 1094, TruncateSsn is not called at all, so the previous setting
        ' stays; clearing copy B always turns truncation off.
        If optB.Checked Then
            If opt1095B.Checked Or opt1095C.Checked Or opt98.Checked Or opt98E.Checked Or opt98T.Checked Or
                opt99A.Checked Or opt99B.Checked Or opt99C.Checked Or opt99CAP.Checked Or opt99DIV.Checked Or opt99G.Checked Or
                opt99INT.Checked Or opt99LTC.Checked Or opt99MISC.Checked Or opt99MSA.Checked Or opt99OID.Checked Or
                opt99PATR.Checked Or opt99Q.Checked Or opt99R.Checked Or opt99S.Checked Or opt5498.Checked Or opt5498ESA.Checked Or
                opt5498MSA.Checked Then
                Result = True
                TruncateSsn(Result)
            End If
        Else
            Result = False
            TruncateSsn(Result)
        End If
    End Sub

    ''' <summary>
    ''' Raised whenever chkC's state changes, including when optC_CheckedChanged or UnchkCopies sets
    ''' it, so these rules follow both user clicks and code changes.
    ''' </summary>
    Private Sub chkC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkC.CheckedChanged
        W2OtherFormats()
        ' With a laser printer, copy C shows instructions only for W-2G and otherwise hides and
        ' clears them. Without a laser printer this block leaves them as they were.
        If optLaser.Checked Then
            If chkC.CheckState = CheckState.Checked Then
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2g) Then
                    chkPrintInstructions.Visible = True
                Else
                    chkPrintInstructions.Visible = False
                    chkPrintInstructions.CheckState = System.Windows.Forms.CheckState.Unchecked
                End If
            Else
                chkPrintInstructions.Visible = False
                chkPrintInstructions.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
        End If
        ' For W-2, 1099-LTC and 1099-R on a laser printer, this overrides the block above:
        ' instructions show while copy B or C is checked. For example, with W-2, C unchecked and B
        ' checked, the first block hides them and this one shows them again.
        If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2) Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099ltc) Or
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099r) Then 'C Changed
            If optLaser.Checked Then
                If chkC.CheckState = CheckState.Checked OrElse chkB.CheckState = CheckState.Checked Then
                    chkPrintInstructions.Visible = True
                ElseIf chkC.CheckState = CheckState.Unchecked AndAlso chkB.CheckState = CheckState.Unchecked Then
                    chkPrintInstructions.Visible = False
                    chkPrintInstructions.CheckState = System.Windows.Forms.CheckState.Unchecked
                End If
            End If
        End If
        ' With copy C checked, the total box shows for forms outside the list (W-2, 1099-R,
        ' 1099-LTC, 3921, W-2G, 1095-B, 1095-C). For listed forms, copy D controls the total (see
        ' optD_CheckedChanged), so here it is hidden only while copy D is unchecked.
        If chkC.CheckState = CheckState.Checked Then
            If optW2.Checked = False AndAlso opt99R.Checked = False AndAlso opt99LTC.Checked = False AndAlso opt3921.Checked = False _
                AndAlso optW2G.Checked = False AndAlso opt1095B.Checked = False AndAlso opt1095C.Checked = False Then
                chkTotal.Visible = True
            ElseIf chkD.CheckState = CheckState.Unchecked Then
                chkTotal.Visible = False
                chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
        ElseIf chkD.CheckState = CheckState.Unchecked Then
            chkTotal.Visible = False
            chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Mirrors copy C into chkC, which in turn raises chkC_CheckedChanged. Choosing C truncates
    ''' SSNs only for 1099-R and turns truncation off for every other form.
    ''' </summary>
    Private Sub optC_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optC.CheckedChanged
        Dim Result As Boolean
        optLandscape.Checked = False
        If sender.Checked Then
            chkC.CheckState = System.Windows.Forms.CheckState.Checked
            If optW2.Checked = False AndAlso opt99R.Checked = False AndAlso opt99LTC.Checked = False AndAlso opt3921.Checked = False _
            AndAlso optW2G.Checked = False AndAlso opt1095B.Checked = False AndAlso opt1095C.Checked = False Then
                chkTotal.Visible = True
            End If
            If opt99R.Checked Then
                Result = True
                TruncateSsn(Result)
            Else
                Result = False
                TruncateSsn(Result)
            End If
        Else
            ' Clearing copy C hides and clears the total box whatever copy D's state is.
            chkC.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkTotal.Visible = False
            chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked

        End If
        ' For ACA forms, choosing copy C makes it the only checked copy among A–C.
        If opt1095B.Checked OrElse opt1095C.Checked OrElse opt1094B.Checked OrElse opt1094C.Checked Then
            If sender.Checked Then
                chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkB.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkC.CheckState = System.Windows.Forms.CheckState.Checked
            Else

                chkC.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
        End If
        ' Only 1095 forms reapply the ACA layout here, as in optB_CheckedChanged.
        If opt1095B.Checked Or opt1095C.Checked Then
            Result = True
            FormatAca(Result)
        End If
    End Sub

    ''' <summary>
    ''' Choosing copy B2 hides and clears the total box and turns SSN truncation on. Clearing it
    ''' only unchecks chkB2 and leaves truncation unchanged.
    ''' </summary>
    Private Sub optB2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optB2.CheckedChanged
        If sender.Checked Then
            chkB2.CheckState = System.Windows.Forms.CheckState.Checked
            chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkTotal.Visible = False
            chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
            Dim Result As Boolean = True
            TruncateSsn(Result)
        Else
            chkB2.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' For W-2, 1099-R, 1099-LTC, 3921 and W-2G, copy D controls the total box: choosing D shows it
    ''' and clearing D hides and clears it. For other forms copy D changes only chkD.
    ''' </summary>
    Private Sub optD_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optD.CheckedChanged
        If sender.Checked Then
            chkD.CheckState = System.Windows.Forms.CheckState.Checked
            If optW2.Checked OrElse opt99R.Checked OrElse opt99LTC.Checked OrElse opt3921.Checked OrElse optW2G.Checked Then
                chkTotal.Visible = True
            End If

        Else
            chkD.CheckState = System.Windows.Forms.CheckState.Unchecked
            If optW2.Checked OrElse opt99R.Checked OrElse opt99LTC.Checked OrElse opt3921.Checked OrElse optW2G.Checked Then
                chkTotal.Visible = False
                chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
            End If
        End If
    End Sub

    ''' <summary>
    ''' Choosing copy 1 hides and clears the total box, and clearing it does not bring the box back.
    ''' </summary>
    Private Sub opt1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles opt1.CheckedChanged
        If sender.Checked Then
            chk1.CheckState = System.Windows.Forms.CheckState.Checked
            chkTotal.Visible = False
            chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
        Else
            chk1.CheckState = System.Windows.Forms.CheckState.Unchecked
        End If
    End Sub

End Class
