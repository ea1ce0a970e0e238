' Helpers for the tax-form print dialog. They route an "instructions" request to the view-model
' for the chosen form, fill the alignment combo boxes, and switch the screen into ACA layout by
' relabelling, moving, hiding and disabling controls. They also react to a payer change by setting
' `_currFilerVm`, which decides whether search is enabled and whether the recipient lists are
' cleared or rebuilt. `CopyFormatAca` drives `ScreenUIforAca`, and that method calls
' `LabelPrintAca` first so that the captions change before the controls are rearranged.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

#Region "Fields"
    
#End Region

#Region "Methods"

#Region "Form Helpers"
    
    ''' <summary>
    ''' Each form has its own view-model, so this is one long ElseIf chain: the first ticked option
    ''' that matches wins and only that view-model prints. The second argument carries the copy
    ''' letter ("B" or "C") or a W-2 layout code, and for 1095 forms a third argument carries the
    ''' orientation. When both copy boxes are ticked, Copy B takes priority over Copy C.
    ''' </summary>
    Private Sub TaxFormInstructions()

        If opt98.Checked Then
            _vm1098.Print1098Instructions("View", "B")
        ElseIf opt98E.Checked Then
            _vm1098E.Print1098EInstructions("View", "B")
        ElseIf opt98T.Checked Then
            _vm1098T.Print1098TInstructions("View", "B")
        ElseIf opt99A.Checked Then
            _vm1099A.Print1099AInstructions("View", "B")
        ElseIf opt99B.Checked Then
            _vm1099B.Print1099BInstructions("View", "B")
        ElseIf opt99C.Checked Then
            _vm1099C.Print1099CInstructions("View", "B")
        ElseIf opt99CAP.Checked Then
            _vm1099Cap.Print1099CapInstructions("View", "B")
        ElseIf opt99DIV.Checked Then
            _vm1099Div.Print1099DivInstructions("View", "B")
        ElseIf opt99G.Checked Then
            _vm1099G.Print1099GInstructions("View", "B")
        ElseIf opt99INT.Checked Then
            _vm1099Int.Print1099IntInstructions("View", "B")
        ElseIf opt99LTC.Checked And chkB.CheckState = CheckState.Checked Then
            _vm1099Ltc.Print1099LtcInstructions("View", "B")
        ElseIf opt99LTC.Checked And chkC.CheckState = CheckState.Checked Then
            _vm1099Ltc.Print1099LtcInstructions("View", "C")
        ElseIf opt99MISC.Checked Then
            _vm1099Misc.Print1099MiscInstructions("View", "B")
        ElseIf opt99MSA.Checked Then
            _vm1099Sa.Print1099SaInstructions("View", "B")
        ElseIf opt99OID.Checked Then
            _vm1099OId.Print1099OidInstructions("View", "B")
        ElseIf opt99PATR.Checked Then
            _vm1099Patr.Print1099PatrInstructions("View", "B")
        ElseIf opt99Q.Checked Then
            _vm1099Q.Print1099QInstructions("View", "B")
        ElseIf opt99R.Checked And chkB.CheckState = CheckState.Checked Then
            _vm1099R.Print1099RInstructions("View", "B")
        ElseIf opt99R.Checked And chkC.CheckState = CheckState.Checked Then
            _vm1099R.Print1099RInstructions("View", "C")
        ElseIf opt99R.Checked And chkB.CheckState = CheckState.Unchecked And chkC.CheckState = CheckState.Unchecked Then
            MsgBox("Please select Copy B or C to view/print tax instructions for 1099-R.",
                    MsgBoxStyle.Information, "Print Tax Form")
        ElseIf opt99S.Checked Then
            _vm1099S.Print1099SInstructions("View", "B")
        ElseIf opt3921.Checked Then
            _vm3921.Print3921Instructions("View", "B")
        ElseIf opt3922.Checked Then
            _vm3922.Print3922Instructions("View", "B")
        ElseIf opt5498.Checked Then
            _vm5498.Print5498Instructions("View", "B")
        ElseIf opt5498ESA.Checked Then
            _vm5498Esa.Print5498EsaInstructions("View", "B")
        ElseIf opt5498MSA.Checked Then
            _vm5498Sa.Print5498SaInstructions("View", "B")
        ElseIf optW2G.Checked Then
            _vmW2G.PrintW2GInstructions("View", "C")
        ElseIf optW2.Checked Then
            ' W-2 instructions depend on the layout. Only the 2-up layout looks at the copy boxes;
            ' the 3-up, 4-horizontal and 4-vertical layouts pass the fixed codes "3UP", "4UP" and
            ' "BOX".
            If opt2Up.Checked Then
                If chkB.CheckState = CheckState.Checked Then
                    _vmw2.PrintW2Instructions("View", "B")
                ElseIf chkC.CheckState = CheckState.Checked Then
                    _vmw2.PrintW2Instructions("View", "C")
                ElseIf chkB.CheckState = CheckState.Unchecked And chkC.CheckState = CheckState.Unchecked Then
                    MsgBox("Please select Copy B or C to view/print tax instructions for W-2.",
                            MsgBoxStyle.Information, "Print Tax Form")
                End If
            ElseIf opt3Up.Checked Then
                _vmw2.PrintW2Instructions("View", "3UP")
            ElseIf opt4Horiz.Checked Then
                _vmw2.PrintW2Instructions("View", "4UP")
            ElseIf opt4Vert.Checked Then
                _vmw2.PrintW2Instructions("View", "BOX")
            End If

        ElseIf opt1095B.Checked Then
            ' Both 1095 forms pass "A" as the copy. Any orientation other than portrait is sent as
            ' "Landscape".
            If optPortrait.Checked Then
                _vm1095B.Print1095BInstructions("View", "A", "Portrait")
            Else
                _vm1095B.Print1095BInstructions("View", "A", "Landscape")
            End If
        ElseIf opt1095C.Checked Then
            If optPortrait.Checked Then
                _vm1095C.Print1095CInstructions("View", "A", "Portrait")
            Else
                _vm1095C.Print1095CInstructions("View", "A", "Landscape")
            End If
        ElseIf opt1094B.Checked Then
        ElseIf opt1094C.Checked Then

        End If

    End Sub
    
    ''' <summary>
    ''' Fills the vertical alignment list with nine quarter-line steps. Index 0 is "1.00 Line Up",
    ''' index 4 is the neutral "0.00 Line" and index 8 is "1.00 Line Down". Clearing first keeps
    ''' repeated calls from doubling the entries.
    ''' </summary>
    Private Sub LineUpDown()
        cboLineUpDown.Items.Clear()
        cboLineUpDown.Items.Add("1.00 Line Up")
        cboLineUpDown.Items.Add("0.75 Line Up")
        cboLineUpDown.Items.Add("0.50 Line Up")
        cboLineUpDown.Items.Add("0.25 Line Up")
        cboLineUpDown.Items.Add("0.00 Line")
        cboLineUpDown.Items.Add("0.25 Line Down")
        cboLineUpDown.Items.Add("0.50 Line Down")
        cboLineUpDown.Items.Add("0.75 Line Down")
        cboLineUpDown.Items.Add("1.00 Line Down")
    End Sub
    
    Private Sub LineUpDown1095()

    End Sub
    
    ''' <summary>
    ''' Same nine-step vertical scale as `LineUpDown`, but for the second (bottom) form's alignment
    ''' combo box.
    ''' </summary>
    Private Sub LineUpDownBottomForm()
        cboForm2Alignment.Items.Clear()
        cboForm2Alignment.Items.Add("1.00 Line Up")
        cboForm2Alignment.Items.Add("0.75 Line Up")
        cboForm2Alignment.Items.Add("0.50 Line Up")
        cboForm2Alignment.Items.Add("0.25 Line Up")
        cboForm2Alignment.Items.Add("0.00 Line")
        cboForm2Alignment.Items.Add("0.25 Line Down")
        cboForm2Alignment.Items.Add("0.50 Line Down")
        cboForm2Alignment.Items.Add("0.75 Line Down")
        cboForm2Alignment.Items.Add("1.00 Line Down")
    End Sub

    ''' <summary>
    ''' Horizontal counterpart of `LineUpDown`: nine quarter-column steps from 1.00 left to 1.00
    ''' right, with index 4 as "0.00 Column".
    ''' </summary>
    Private Sub ColumnLeftRight()
        cboLeftRight.Items.Clear()
        cboLeftRight.Items.Add("1.00 Column Left")
        cboLeftRight.Items.Add("0.75 Column Left")
        cboLeftRight.Items.Add("0.50 Column Left")
        cboLeftRight.Items.Add("0.25 Column Left")
        cboLeftRight.Items.Add("0.00 Column")
        cboLeftRight.Items.Add("0.25 Column Right")
        cboLeftRight.Items.Add("0.50 Column Right")
        cboLeftRight.Items.Add("0.75 Column Right")
        cboLeftRight.Items.Add("1.00 Column Right")
    End Sub
    Private Sub ColumnLeftRight1095()
    End Sub

    ''' <summary>
    ''' Turns the five main frames on or off together. The payees frame is also hidden whenever the
    ''' frames are disabled and shown when they are enabled. The argument is only read here.
    ''' </summary>
    Private Sub EnableFrames(ByRef bEnable As Boolean)
        fra1099.Enabled = bEnable
        fraFormat.Enabled = bEnable
        fraPrinting.Enabled = bEnable
        fraCopy.Enabled = bEnable
        fraPayees.Enabled = bEnable

        fraPayees.Visible = bEnable

    End Sub

    ''' <summary>
    ''' Shows a warning and nothing more; it does not change any selection or the e-file state.
    ''' </summary>
    Private Sub EfileCopyA()
        'copy messages for selecting Copy A
        MsgBox("This recipient(s) was previously selected for e-file.  If e-filing has been " _
               & "completed and you print and mail Copy A, this could result in duplicate filing.",
               MsgBoxStyle.Critical, "Print Tax Form")
    End Sub

    Private Sub ResetButton1094()
        ' `AndAlso` binds tighter than `OrElse`, so this test means 1094-B, or 1094-C on page 1.
        ' Preview and Print are enabled only while the list of available recipients has items.
        If opt1094B.Checked OrElse opt1094C.Checked AndAlso optPage1.Checked Then
            If lstPayees.Items.Count > 0 Then
                cmdPreview.Enabled = True
                cmdPrint.Enabled = True
            ElseIf lstPayees.Items.Count = 0 Then
                cmdPreview.Enabled = False
                cmdPrint.Enabled = False
            End If

            cmdUp.Enabled = True
            cmdDown.Enabled = False
            cmdSelectAll.Enabled = True
        End If

        ' For 1094-C on any page other than page 1, Preview and Print are enabled whatever the
        ' list holds. When neither block matches, the buttons keep their current state.
        If opt1094C.Checked AndAlso optPage1.Checked = False Then
            cmdPreview.Enabled = True
            cmdPrint.Enabled = True
            cmdSelectAll.Enabled = True
        End If
    End Sub
    Private Sub CopyFormatAca()
        ' ACA mode is chosen when the window caption already contains "ACA" or the tax-form combo
        ' box shows the enum description of one of the four ACA form types (1094-B, 1094-C,
        ' 1095-B, 1095-C).
        If Me.Text.Contains("ACA") OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094B) OrElse
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094C) OrElse
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095B) OrElse
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095C) Then
            ScreenUIforAca()
        End If
    End Sub

    Private Sub ScreenUIforAca()
        LabelPrintAca()
        opt1096.Visible = False
        fraFormat.Visible = False
        ' The format frame is hidden, so the printing and copy frames move up to fixed positions
        ' and the alignment frame gets a fixed height.
        fraPrinting.Top = 138
        fraCopy.Top = 230
        fraAlign.Height = 185
        ResetTaxBoolean()
        cboState.Visible = False
        fraYearW2C.Visible = False
        Dim bEnable As Boolean = False
        ' The local flag is reused to pass on/off values to several helpers: false for the
        ' bonus/MISC controls, then true for SSN masking, copies, alignment and ACA format.
        BonusMisc(bEnable)
        bEnable = True 'SSN masking controls enabled
        TruncateSsn(bEnable)
        Off1099()
        OffW2()

        bEnable = True 'Copies controls enabled
        EnabledCopies(bEnable)
        opt2Up.Checked = False
        opt2Up.Enabled = False
        opt3Up.Enabled = False
        opt4Horiz.Enabled = False
        opt4Vert.Enabled = False
        opt1096.CheckState = CheckState.Unchecked
        opt1096.Enabled = False
        optPreprinted.Enabled = True
        optPreprinted.Checked = False
        optLaser.Enabled = True
        optLaser.Checked = False
        chkEfile.CheckState = CheckState.Unchecked
        UnchkCopies()
        BasicCopies()
        ' The copy options are relabelled with the IRS, employee and employer captions from `_vm`.
        ' The D, 1 and 2 copy controls are hidden below.
        optA.Text = _vm.CopyIrs
        optB.Text = _vm.CopyEmployee
        optC.Text = _vm.CopyEmployer
        chkD.Enabled = False
        optD.Enabled = False
        optD.Visible = False
        opt1.Visible = False
        opt2.Visible = False
        chkD.Visible = False
        chk1.Visible = False
        chk2.Visible = False
        chkA.CheckState = CheckState.Unchecked
        chkSecondForm.Visible = False
        fraFormat.Enabled = False
        fraYear.Visible = False
        fra96Info.Visible = False
        ' `EnabledCopies(True)` ran earlier, but disabling the copy frame here leaves its controls
        ' unusable in ACA mode.
        fraCopy.Enabled = False
        bEnable = True
        EnableAlignment(bEnable)
        bEnable = True
        FormatAca(bEnable)
        optLandscape.Checked = False
        fraOrientation.Visible = False
        fraPage1094C.Visible = False
        chkContinuation.Text = "Continuation Form (Part IV)"
    End Sub
    Private Sub LabelPrintAca()
        Text = "ACA Form Printing"
        cmdSelectAll.Text = "Select All Employees"
        lbPayer.Text = "Company:"
        ' Only while no company is chosen: the labels are set again on every form change.
        If cboPayer.SelectedIndex < 1 Then
            cboPayer.Text = "Select Company"
            txtCompList.Text = "Select Company"
        End If
        txtSearch.Text = "Search for Employee"
        lbSort.Text = "Sort Employees:"
        lblTopList.Text = "Employees available to print "
        lblBottomList.Text = "Employees printed"
        lbMoveRecipient.Text = "Move Employees:"
        FraSSN.Text = "Employee SSN Masking"
        lbTruncateSsn.Text = "Show only the last 4 digits of SSN on employee's copy?"
        opt1096.Visible = False
    End Sub
    Private Sub LabelPrintTfp()
        Text = "Tax Form Printing"
        lbPayer.Text = "Payer/Company:"
        ' Only while no payer is chosen: the labels are set again on every form change.
        If cboPayer.SelectedIndex < 1 Then
            cboPayer.Text = "Select Payer"
            txtCompList.Text = "Select Payer"
        End If
        txtSearch.Text = "Search for Recipient"
        lbSort.Text = "Sort Recipients:"
        lblTopList.Text = "Recipients/Payees without Forms Printed "
        lblBottomList.Text = "Recipients/Payees with Forms Printed "
        lbMoveRecipient.Text = "Move Recipients/Payees:"
        FraSSN.Text = "Recipient TIN Masking"
        lbTruncateSsn.Text = "Show only the last 4 digits of SSN on recipient's copy?"
        opt1096.Visible = True
    End Sub

    Private Sub cboPayer_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboPayer.SelectedValueChanged

        ' Index 0 leaves `_currFilerVm` unchanged, so a filer chosen earlier stays current. For
        ' any other index, `TryCast` yields `Nothing` when the selected item is not a `FilerVm`,
        ' including when nothing is selected.
        If cboPayer.SelectedIndex <> 0 Then
            _currFilerVm = TryCast(cboPayer.SelectedItem, FilerVm)
        End If

        Dim bSelected As Boolean = _currFilerVm IsNot Nothing

        Dim vm As New PrintTaxForms
        txtSearch.Enabled = bSelected
        ' With no filer, search is disabled, both lists are unbound and the placeholder texts come
        ' from a new `PrintTaxForms` instance.
        If bSelected = False Then
            txtSearch.Text = vm.SearchRecipient
            lstPayees.DataSource = Nothing
            lstPrinted.DataSource = Nothing
            txtCompList.Text = vm.SelectPayer
        Else
            ' The lists are rebuilt only once a tax form has been chosen, meaning the combo box no
            ' longer shows the "select tax form" prompt.
            If Not cboTaxForm.Text = vm.SelectTaxForm Then
                ResetListboxes()
            End If
        End If
    End Sub

#End Region

#End Region

End Class
