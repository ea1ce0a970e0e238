' Sets up the tax-form print dialog whenever one of its form-type or paper-type option buttons
' becomes checked. Each form handler follows much the same order: it clears the per-form flags
' with ResetTaxBoolean, sets its own flag, and calls helpers that enable copies, truncate SSNs and
' switch off unrelated sections. It then picks the copy layout from the state of opt1096, sets
' StrFormLink and the e-file box, and calls cboPayer_SelectedValueChanged to refresh
' payer-dependent data. The paper handlers (laser, preprinted, portrait, landscape) reset the copy
' checkboxes, alignment and ACA formatting for whatever form text is in cboTaxForm. ResetListboxes
' and CompanyList rebuild recipient and payer state.
#Region "Imports"

Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.PrintTaxW2C
Imports LanraNix.TaxSoftware.ViewModel.PrintTaxForms
Imports LanraNix.Utilities
Imports System.Drawing
Imports LanraNix.TaxSoftware.View.FormHelpers
Imports LanraNix.TaxSoftware.View.ReportHelpers

#End Region


Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

#Region "Private Fields"

#End Region

#Region "Event Handlers That Affect All of Form (other than Tntake, 3996, 8453-S0"

    ''' <summary>
    ''' Sets up 1099-MISC when checked. CheckedChanged also fires when the button is cleared by
    ''' choosing another form, so the Else branch turns the NEC options off on the way out of
    ''' 1099-MISC.
    ''' </summary>
    Private Sub opt99MISC_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99MISC.CheckedChanged
        Dim boolValue As Boolean

        ' eventSender is typed Object, so .Checked is resolved by late binding at run time rather
        ' than checked at compile time.
        If eventSender.Checked Then
            ' The combo text is taken from the enum description so that it matches the comparisons
            ' optLaser_CheckedChanged and optPreprinted_CheckedChanged make against the same
            ' description.
            cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._1099misc)

            ' The form's own flag is set after ResetTaxBoolean, so whatever that call resets
            ' cannot undo it.
            ResetTaxBoolean()
            _b1099Misc = True
            StrFormLink = "1099MISC"

            boolValue = True
            EnabledCopies(boolValue)
            boolValue = True
            TruncateSsn(boolValue)
            Off98()
            OffW2()
            Frm1099Format()

            'fraCopy
            opt3Up.Enabled = False
            ' 1099-MISC offers only the 2-up layout: 3-up is disabled and 2-up is both enabled and
            ' selected.
            opt2Up.Enabled = True
            opt2Up.Checked = True
            ' CheckState compared with False converts False to 0 (Unchecked), so this branch runs
            ' when the 1096 box is clear. The ElseIf matches Checked (1). Indeterminate (2)
            ' matches neither, and the copy boxes are then left as they were.
            If opt1096.CheckState = False Then
                UnchkCopies()
                BasicCopies()
                ExtraCopies()
            ElseIf opt1096.CheckState = 1 Then
                UnchkCopies()
            End If

            ' Starting in 2008 this form is 2 pages
            ' only provide type A printing
            chkD.Enabled = False
            optD.Enabled = False
            ' A CheckState of 1 is Checked, so copy A is ticked while copy D is disabled above.
            chkA.CheckState = 1
            optA.Checked = True
            ' If preprinted was not already selected, this raises optPreprinted_CheckedChanged.
            ' That handler runs UnchkCopies and sets chkA back to 0 after the lines above. If
            ' preprinted was already selected, no event is raised.
            optPreprinted.Checked = True

            ' The bonus MISC option is on only for laser paper. This matches
            ' optLaser_CheckedChanged, which also turns it on for 1099-MISC when 1096 is clear.
            If optLaser.Checked Then
                boolValue = True
                BonusMisc(boolValue)
            Else
                boolValue = False
                BonusMisc(boolValue)
            End If

            boolValue = True
            BNec(boolValue)

            ' E-file starts ticked for 1099-MISC, 1099-R, 1099-S, W-2 and W-3. The other form
            ' handlers here clear it.
            chkEfile.CheckState = 1

            ' The payer handler is called directly with empty EventArgs so that payer-dependent
            ' data is rebuilt for the newly chosen form.
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())

            ' hide second form option for forms
            ' that don't have second form
            chkSecondForm.Visible = False
            boolValue = False
            FormatAca(boolValue)
            'This code added as part of the New ACA Reporting in Tax Prep for Tax Year 2015
            fraPage1094C.Visible = False
        Else
            boolValue = False
            BNec(boolValue)
            ' Resetting to index 0 needs cbNEC to hold at least one item. Setting SelectedIndex to
            ' 0 on an empty combo throws ArgumentOutOfRangeException.
            cbNEC.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Sets up 1099-MSA: 2-page form, copy A only, e-file cleared, and bonus MISC off. The 3-up
    ''' layout is offered only when 1096 is clear.
    ''' </summary>
    Private Sub opt99MSA_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99MSA.CheckedChanged
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099Msa = True

            Dim boolValue As Boolean = True
            EnabledCopies(boolValue)
            boolValue = False
            BonusMisc(boolValue)
            boolValue = True
            TruncateSsn(boolValue)
            Off98()
            OffW2()
            Frm1099Format()
            'fraCopy
            If opt1096.CheckState = False Then
                UnchkCopies()
                BasicCopies()
                ' When 1096 is ticked, opt3Up is left at whatever state the previous form set.
                opt3Up.Enabled = True
                opt3Up.Checked = True
            ElseIf opt1096.CheckState = 1 Then
                UnchkCopies()
            End If

            ' Starting in 2008 this form is 2 pages
            ' only provide type A printing
            chkD.Enabled = False
            optD.Enabled = False
            chkA.CheckState = 1
            optA.Checked = True
            optPreprinted.Checked = True
            StrFormLink = "1099MSA"

            chkEfile.CheckState = 0
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            'This code added as part of the New ACA Reporting in Tax Prep for Tax Year 2015
            boolValue = False
            FormatAca(boolValue)
            fraPage1094C.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sets up 1099-OID. Unlike MSA, the 2-up layout is fixed whatever the 1096 state, and only the
    ''' basic copies are ticked.
    ''' </summary>
    Private Sub opt99OID_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99OID.CheckedChanged
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099Oid = True

            Dim boolValue As Boolean = True
            EnabledCopies(boolValue)
            boolValue = False
            BonusMisc(boolValue)
            boolValue = True
            TruncateSsn(boolValue)
            Off98()
            OffW2()
            Frm1099Format()
            'fraCopy
            opt2Up.Enabled = True
            opt2Up.Checked = True
            opt3Up.Enabled = False
            ' With 1096 clear, the basic copies are reselected. With 1096 ticked, all copies stay
            ' unticked.
            If opt1096.CheckState = False Then
                UnchkCopies()
                BasicCopies()
            ElseIf opt1096.CheckState = 1 Then
                UnchkCopies()
            End If

            ' Starting in 2008 this form is 2 pages
            ' only provide type A printing
            chkD.Enabled = False
            optD.Enabled = False
            chkA.CheckState = 1
            optA.Checked = True
            optPreprinted.Checked = True
            StrFormLink = "1099OID"

            chkEfile.CheckState = 0
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            ' hide second form option for forms
            ' that don't have second form
            chkSecondForm.Visible = False
            boolValue = False
            FormatAca(boolValue)
            fraPage1094C.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Sets up 1099-PATR with the same copy and 3-up rules as 1099-MSA. Only the flag and the
    ''' StrFormLink value differ.
    ''' </summary>
    Private Sub opt99PATR_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99PATR.CheckedChanged
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099Patr = True

            Dim boolValue As Boolean = True
            EnabledCopies(boolValue)
            boolValue = False
            BonusMisc(boolValue)
            boolValue = True
            TruncateSsn(boolValue)
            Off98()
            OffW2()
            Frm1099Format()
            'fraCopy
            If opt1096.CheckState = False Then
                UnchkCopies()
                BasicCopies()
                opt3Up.Enabled = True
                opt3Up.Checked = True
            ElseIf opt1096.CheckState = 1 Then
                UnchkCopies()
            End If

            ' Starting in 2008 this form is 2 pages
            ' only provide type A printing
            chkD.Enabled = False
            optD.Enabled = False
            chkA.CheckState = 1
            optA.Checked = True
            optPreprinted.Checked = True
            StrFormLink = "1099PATR"

            chkEfile.CheckState = 0

            ' Runs after StrFormLink and the e-file box are set, so the payer refresh happens with
            ' the new form already selected.
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            boolValue = False
            FormatAca(boolValue)
            fraPage1094C.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sets up 1099-Q, following the same pattern as 1099-MSA and 1099-PATR: 3-up only when 1096 is
    ''' clear, and e-file cleared.
    ''' </summary>
    Private Sub opt99Q_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99Q.CheckedChanged
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099Q = True

            Dim boolValue As Boolean = True
            EnabledCopies(boolValue)
            boolValue = False
            BonusMisc(boolValue)
            boolValue = True
            TruncateSsn(boolValue)
            Off98()
            OffW2()
            Frm1099Format()
            'fraCopy
            If opt1096.CheckState = False Then
                UnchkCopies()
                BasicCopies()
                opt3Up.Enabled = True
                opt3Up.Checked = True
            ElseIf opt1096.CheckState = 1 Then
                UnchkCopies()
            End If

            ' Starting in 2008 this form is 2 pages
            ' only provide type A printing
            chkD.Enabled = False
            optD.Enabled = False
            chkA.CheckState = 1
            optA.Checked = True
            optPreprinted.Checked = True
            StrFormLink = "1099Q"

            chkEfile.CheckState = 0
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            'This code added as part of the New ACA Reporting in Tax Prep for Tax Year 2015
            boolValue = False
            FormatAca(boolValue)
            fraPage1094C.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Sets up 1099-R with a fixed 2-up layout and e-file ticked. This handler does not disable
    ''' chkD or optD, so copy D keeps the enabled state left by the previous form.
    ''' </summary>
    Private Sub opt99R_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99R.CheckedChanged
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099R = True

            Dim boolValue As Boolean = True
            EnabledCopies(boolValue)
            boolValue = False
            BonusMisc(boolValue)
            boolValue = True
            TruncateSsn(boolValue)
            Off98()
            OffW2()
            Frm1099Format()
            'fraCopy
            opt2Up.Enabled = True
            opt2Up.Checked = True
            opt3Up.Enabled = False
            If opt1096.CheckState = False Then
                UnchkCopies()
                BasicCopies()
            ElseIf opt1096.CheckState = 1 Then
                UnchkCopies()
            End If
            ' Starting in 2008 this form is 2 pages
            ' only provide type A printing
            chkA.CheckState = 1
            optA.Checked = True
            optPreprinted.Checked = True
            StrFormLink = "1099R"

            chkEfile.CheckState = 1
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            ' hide second form option for forms
            ' that don't have second form
            chkSecondForm.Visible = False
            boolValue = False
            FormatAca(boolValue)
            fraPage1094C.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sets up 1099-S: 3-up when 1096 is clear, copy A only, and e-file ticked.
    ''' </summary>
    Private Sub opt99S_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt99S.CheckedChanged
        If eventSender.Checked Then
            ResetTaxBoolean()
            _b1099S = True

            Dim boolValue As Boolean = True
            EnabledCopies(boolValue)
            boolValue = False
            BonusMisc(boolValue)
            boolValue = True
            TruncateSsn(boolValue)
            Off98()
            OffW2()
            Frm1099Format()
            'fraCopy
            If opt1096.CheckState = False Then
                UnchkCopies()
                BasicCopies()
                opt3Up.Enabled = True
                opt3Up.Checked = True
            ElseIf opt1096.CheckState = 1 Then
                UnchkCopies()
            End If


            ' Starting in 2008 this form is 2 pages
            ' only provide type A printing
            chkD.Enabled = False
            optD.Enabled = False
            chkA.CheckState = 1
            optA.Checked = True
            optPreprinted.Checked = True
            StrFormLink = "1099S"

            chkEfile.CheckState = 1
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            'This code added as part of the New ACA Reporting in Tax Prep for Tax Year 2015
            boolValue = False
            FormatAca(boolValue)
            fraPage1094C.Visible = False
        End If
    End Sub
#End Region

#Region "Event Handlers That Affect the Whole Form (including Tntake, 3996 and 8453-S0)"

    ''' <summary>
    ''' For landscape orientation, the only effect on state is clearing the continuation box when
    ''' preprinted paper is selected.
    ''' </summary>
    Private Sub optLandscape_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optLandscape.CheckedChanged
        If eventSender.Checked Then
            If opt1095B.Checked = True OrElse opt1095C.Checked = True Then
                If Not chkB.CheckState = 1 AndAlso Not chkC.CheckState = 1 Then
                    If chkA.CheckState = 1 Then
                    End If
                End If
            End If
            If optPreprinted.Checked = True Then
                ' optPortrait_CheckedChanged can set continuation for 1095 copy A. Landscape with
                ' preprinted paper clears it again.
                chkContinuation.CheckState = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switching to laser paper recalculates the twip values, locks the alignment frame and removes
    ''' copy A from the copy choices.
    ''' </summary>
    Private Sub optLaser_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optLaser.CheckedChanged
        If eventSender.Checked Then
            CalculateTwip()
            fraAlign.Enabled = False

            ' Reset all of the copy checkboxes and options
            UnchkCopies()
            ' Copy A is unticked and disabled for laser output. Preprinted re-enables it in
            ' optPreprinted_CheckedChanged.
            chkA.CheckState = 0
            chkA.Enabled = False
            optA.Checked = False
            optA.Enabled = False

            fraCopy.Enabled = True

            Dim boolValue As Boolean
            ' The ACA layout is applied only when the combo shows 1095-B or 1095-C. Every other
            ' form calls FormatAca(False).
            If cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._1095B) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._1095C) Then
                boolValue = True
                FormatAca(boolValue)
            Else
                boolValue = False
                FormatAca(boolValue)
            End If

            ' And is not short-circuiting, so both tests run. Bonus MISC needs both a clear 1096
            ' box and 1099-MISC, and chkD is hidden in that case.
            If opt1096.CheckState = 0 And cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._1099misc) Then
                boolValue = True
                BonusMisc(boolValue)
                chkD.Visible = False
            Else
                boolValue = False
                BonusMisc(boolValue)
            End If

            ' RUN REPORT
            DisplayPrintTotalBox()
            ' These visibility checks run in order and later ones override earlier ones. Copy B
            ' shows instructions, W-2 also shows them for copy C, and 1094-B or 1094-C hides them
            ' in every case.
            If chkB.CheckState = 1 Then
                chkPrintInstructions.Visible = True
            Else
                chkPrintInstructions.Visible = False
            End If

            If cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._W2) And (chkB.CheckState = 1 Or chkC.CheckState = 1) Then
                chkPrintInstructions.Visible = True
            End If

            If cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._1094B) Then
                chkPrintInstructions.Visible = False
            End If
            If cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._1094C) Then
                chkPrintInstructions.Visible = False
            End If

            ' w2 to be printed on multiform
            If cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._W2) Then
                W2MultiFormFormat()
                DisplayPrintTotalBox()
            End If
        Else
            Dim boolValue As Boolean = False
            BonusMisc(boolValue)
            chkD.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' For 1095-B or 1095-C printed as copy A only (neither B nor C ticked), portrait orientation
    ''' ticks the continuation box.
    ''' </summary>
    Private Sub optPortrait_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optPortrait.CheckedChanged
        If eventSender.Checked Then
            If cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._1095B) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._1095C) Then
                If Not chkB.CheckState = 1 AndAlso Not chkC.CheckState = 1 AndAlso chkA.CheckState = 1 Then
                    chkContinuation.CheckState = 1
                End If
            End If
        End If
    End Sub

    Private Sub optPreprinted_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optPreprinted.CheckedChanged
        If eventSender.Checked Then
            ' The test-print check runs only when a payer is selected and the combo holds a real
            ' form rather than the _vm.SelectTaxForm prompt text.
            If (cboPayer.SelectedIndex > -1 AndAlso Not (cboTaxForm.Text = _vm.SelectTaxForm)) Then CheckDisplayTestPrint()
            fraAlign.Enabled = True
            ' The twip values are recalculated on each paper switch, both here and in
            ' optLaser_CheckedChanged.
            CalculateTwip()

            ' Reset all of the copy checkboxes and options
            UnchkCopies()
            ' Copy A is cleared but re-enabled, so the form handler that checked preprinted has to
            ' tick it again afterwards.
            chkA.CheckState = 0
            chkA.Enabled = True
            optA.Enabled = True
            fraCopy.Enabled = True

            Dim boolValue As Boolean
            If opt1094B.Checked OrElse opt1094C.Checked Then
                boolValue = True
                FormatAca(boolValue)
            End If
            If cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._1095B) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._1095C) Then
                boolValue = True
                FormatAca(boolValue)
            Else
                boolValue = False
                FormatAca(boolValue)
            End If
            ' The orientation frame is hidden for preprinted paper, so the portrait and landscape
            ' handlers are reachable only from other paths.
            fraOrientation.Visible = False

            If cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._1099misc) Then
                boolValue = False
                BonusMisc(boolValue)
            End If

            ' Report totals are recomputed here only when txtCompList holds text.
            If Not txtCompList.Text = "" Then
                ' RUN REPORT
                DisplayPrintTotalBox()
            End If

            ' Instructions are cleared and hidden for all preprinted output, unlike the laser
            ' path, which can show them for copies B and C.
            chkPrintInstructions.CheckState = 0
            chkPrintInstructions.Visible = False

            If cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._W2) Then
                W2MultiFormFormat()
                DisplayPrintTotalBox()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets up W-2: the state combo, 1096 and year frames are hidden, SSNs are not truncated, the
    ''' 1099 and 1098 sections are turned off, and the W-2 layout is applied.
    ''' </summary>
    Private Sub optW2_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optW2.CheckedChanged
        If eventSender.Checked Then
            ' This literal must stay equal to GetEnumDescription(IrsFormType._W2).
            ' optLaser_CheckedChanged and optPreprinted_CheckedChanged compare cboTaxForm.Text
            ' with that description to pick the W-2 multiform layout.
            cboTaxForm.Text = "W-2"

            ResetTaxBoolean()
            cboState.Visible = False

            Dim boolValue As Boolean = True
            EnabledCopies(boolValue)

            ' W-2 forces 1096 clear, so the copy reset below runs unconditionally instead of
            ' branching on opt1096.
            opt1096.CheckState = 0
            fra96Info.Visible = False
            fraYear.Visible = False
            fraYearW2C.Visible = False
            boolValue = False
            BonusMisc(boolValue)
            boolValue = False
            TruncateSsn(boolValue)

            Off1099()
            Off98()
            FrmW2Format()

            'fraCopy
            UnchkCopies()
            BasicCopies()
            ExtraCopies()
            opt3Up.Enabled = True
            opt2Up.Checked = True
            ' Setting Checked to True on an option that is already checked raises no
            ' CheckedChanged, so this handler does not re-enter itself.
            optW2.Checked = True

            chkA.CheckState = 1
            optA.Checked = True
            ' If preprinted changes state here, its handler resets the copies, unticks chkA and
            ' applies W2MultiFormFormat, because the combo already reads W-2.
            optPreprinted.Checked = True
            StrFormLink = "W2"
            chkEfile.CheckState = 1

            ' hide second form option for forms
            ' that don't have second form
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            chkSecondForm.Visible = False
            chkVoid.Visible = False
            chkVoid.CheckState = 0
            ' The select button caption switches to the recipient wording from the view model for
            ' W-2.
            cmdSelectAll.Text = _vm.SelectAllRecipients
            boolValue = False
            FormatAca(boolValue)
        End If
    End Sub
    ''' <summary>
    ''' Sets up W-2c: the correction year frame is shown, every multi-up layout is disabled with
    ''' 2-up fixed, and only preprinted paper is allowed.
    ''' </summary>
    Private Sub optW2C_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optW2C.CheckedChanged
        If eventSender.Checked Then
            ResetTaxBoolean()
            cboState.Visible = False
            fraYearW2C.Visible = True

            Dim boolValue As Boolean = True
            EnabledCopies(boolValue)
            boolValue = False
            BonusMisc(boolValue)
            boolValue = False
            TruncateSsn(boolValue)
            Off1099()
            Off98()

            'fraCopy
            opt2Up.Checked = True
            opt2Up.Enabled = False
            opt3Up.Enabled = False
            opt4Horiz.Enabled = False
            opt4Vert.Enabled = False

            UnchkCopies()

            fra96Info.Visible = False
            fraYear.Visible = False

            opt1096.CheckState = 0
            optW2C.Checked = True

            optPreprinted.Enabled = True
            optPreprinted.Checked = True
            ' Laser is disabled after preprinted is checked. Unchecking laser here raises its
            ' handler's Else branch if it was selected.
            optLaser.Enabled = False
            chkA.CheckState = 1
            optA.Checked = True
            optLaser.Checked = False

            StrFormLink = "W2C"
            chkEfile.CheckState = 0

            ' hide second form option for forms
            ' that don't have second form
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            chkSecondForm.Visible = False
            DisplayPrintTotalBox()

            Dim bSetAlinDefaults = True
            ' Alignment is enabled with its defaults for W-2c, as it is for W-3 and W-3c.
            EnableAlignment(bSetAlinDefaults)

            boolValue = False

            FormatAca(boolValue)

            ' Tax years for the company in txtCompID are loaded into the W-2c view model before
            ' YearListW2C runs, after the rest of the dialog is configured.
            _vmw2C.RetrieveTaxYear(txtCompID.Text, 0)

            YearListW2C()
        End If

    End Sub

    ''' <summary>
    ''' Sets up W-2G. It turns off the 1099 and W-2 sections rather than the 1098 one, and leaves
    ''' SSNs untruncated.
    ''' </summary>
    Private Sub optW2G_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optW2G.CheckedChanged
        If eventSender.Checked Then
            ResetTaxBoolean()
            _bW2G = True
            Dim boolValue As Boolean = True
            EnabledCopies(boolValue)
            boolValue = False
            BonusMisc(boolValue)
            boolValue = False
            TruncateSsn(boolValue)
            Off1099()
            OffW2()
            Frm1099Format()

            'fraCopy
            If opt1096.CheckState = False Then
                UnchkCopies()
                BasicCopies()
                ExtraCopies()
                ' When 1096 is clear, 3-up is disabled and 2-up enabled. When 1096 is ticked, both
                ' layouts keep their previous state.
                opt3Up.Enabled = False
                opt2Up.Enabled = True
            ElseIf opt1096.CheckState = 1 Then
                UnchkCopies()
            End If

            chkA.CheckState = 1
            optA.Checked = True
            optPreprinted.Checked = True
            StrFormLink = "W2G"
            chkEfile.CheckState = 0

            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())

            ' hide second form option for forms
            ' that don't have second form
            chkSecondForm.Visible = False
            boolValue = False
            FormatAca(boolValue)
        End If
    End Sub

    ''' <summary>
    ''' Sets up W-3: copies are disabled after the basic copies are ticked, and the recipient list
    ''' display is switched on. This handler does not call ResetTaxBoolean.
    ''' </summary>
    Private Sub optW3_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optW3.CheckedChanged
        If eventSender.Checked Then
            cboTaxForm.Text = "W-3"
            Dim boolValue = False
            BonusMisc(boolValue)
            Off1099()
            Off98()
            Frm1099Format()
            'fraCopy

            opt3Up.Enabled = False
            opt1096.CheckState = 0
            UnchkCopies()
            BasicCopies()

            boolValue = False
            EnabledCopies(boolValue)
            boolValue = False
            TruncateSsn(boolValue)

            fraPrinting.Enabled = True
            optPreprinted.Enabled = True
            optPreprinted.Checked = True
            chkA.Enabled = True
            chkA.CheckState = 1
            optA.Enabled = True
            optA.Checked = True
            optW3.Checked = True
            boolValue = True
            ' The recipient list is shown with lbSort replacing cboSort, and payees are disabled
            ' after the payer refresh below.
            DiplayRecipientList(boolValue)

            lbSort.Visible = True
            cboSort.Visible = False
            StrFormLink = "W3"
            chkEfile.CheckState = 1
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            ' lstPayees is disabled after cboPayer_SelectedValueChanged runs, so any enabling done
            ' by that refresh is overridden for W-3.
            lstPayees.Enabled = False
            lstPrinted.Enabled = True

            ' hide second form option for forms
            ' that don't have second form
            chkSecondForm.Visible = False
            DisplayPrintTotalBox()

            Dim bSetAlinDefaults = True
            EnableAlignment(bSetAlinDefaults)
            fraYear.Visible = False
            fraYearW2C.Visible = False
            boolValue = False
            FormatAca(boolValue)
        End If

    End Sub

    ''' <summary>
    ''' Sets up W-3c much as W-3, but without BasicCopies, with e-file cleared and with the general
    ''' year frame shown instead of the W-2c one.
    ''' </summary>
    Private Sub optW3C_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles optW3C.CheckedChanged
        If eventSender.Checked Then
            Dim boolValue = False
            BonusMisc(boolValue)
            Off1099()
            Off98()
            Frm1099Format()
            cboState.Visible = False

            'fraCopy
            opt3Up.Enabled = False
            opt1096.CheckState = 0
            UnchkCopies()
            boolValue = False
            EnabledCopies(boolValue)

            optPreprinted.Enabled = True
            chkA.Enabled = True
            chkA.CheckState = 1
            optA.Enabled = True
            optA.Checked = True
            optPreprinted.Checked = True
            optW3C.Checked = True

            boolValue = True
            DiplayRecipientList(boolValue)
            lbSort.Visible = True
            cboSort.Visible = False
            StrFormLink = "W3C"
            chkEfile.CheckState = 0
            cboPayer_SelectedValueChanged(cboPayer, New System.EventArgs())
            lstPrinted.Enabled = True

            ' hide second form option for forms
            ' that don't have second form
            chkSecondForm.Visible = False


            DisplayPrintTotalBox()

            Dim bSetAlinDefaults = True
            EnableAlignment(bSetAlinDefaults)
            boolValue = False
            TruncateSsn(boolValue)

            fraYearW2C.Visible = False
            fra96Info.Visible = False
            ' fraYear is shown only for W-3c here. ResetListboxes applies the same rule when
            ' restoring the list after a test print.
            fraYear.Visible = True
            boolValue = False
            FormatAca(boolValue)
        End If
    End Sub
#End Region
    '
    ' Recipient Listbox Cleanup/Resurrection
    ' after Test Print
    '
    Private Sub ResetListboxes()
        ' Clears both list flags before CollectingRecipients rebuilds the recipient lists. Then
        ' the year frames are restored from either the option buttons or the combo text.
        _bList1 = False
        _bList2 = False
        CollectingRecipients()
        If optW2C.Checked OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._W2c) Then
            fraYearW2C.Visible = True
        ElseIf Not optW2C.Checked AndAlso Not cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._W2c) Then
            fraYearW2C.Visible = False
        End If

        If optW3C.Checked OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(Enums.IrsFormType._W3C) Then
            fraYear.Visible = True
        Else
            fraYear.Visible = False
        End If
    End Sub

#Region "Class Specific Variables and Built In Methods"

    ''' <summary>
    ''' Clears the payer combo, runs CopyVmToView, and then fills txtCompList from SelectPayer on a
    ''' freshly created PrintTaxForms rather than on _vm.
    ''' </summary>
    Private Sub CompanyList()
        Dim vm As New PrintTaxForms
        cboPayer.Items.Clear()
        CopyVmToView()
        txtCompList.Text = vm.SelectPayer
    End Sub

#End Region

End Class
