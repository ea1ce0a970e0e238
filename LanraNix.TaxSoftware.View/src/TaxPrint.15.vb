' Backs the tax-form printing dialog. It fills the form list according to the product named in the
' software title, switches copy, layout and alignment controls on and off, and turns the alignment
' combo text into offsets written to the twip text boxes. It keeps list selections consistent with
' the search box and filters threshold keystrokes. It also decides whether the total and void
' check boxes show. Several routines read and write the form-level fields _vm, _bList1, _bList2
' and _intCount, and the per-form flags cleared by ResetTaxBoolean.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks a product from BaseVm.SoftwareTitle and appends that product's form names to
    ''' cboTaxForm. Items are added without clearing first, so a second call duplicates every entry.
    ''' Any exception is caught and ignored, which can leave the list partly filled.
    ''' </summary>
    Private Sub GetTaxFormList()
        Try
            Dim product As String
            ' ACA is tested first, so a title containing both "ACA" and "LaserLink" yields the ACA
            ' list. A title with neither falls through to the TFP list.
            If BaseVm.SoftwareTitle.Contains("ACA") Then
                product = "ACA"
            ElseIf BaseVm.SoftwareTitle.Contains("LaserLink") Then
                product = "LaserLink"
            Else
                product = "TFP"
            End If

            ' LaserLink gets the full set, including the four 1094/1095 forms. TFP gets a subset
            ' of W-2, W-3, 1098 and 1099 forms. ACA gets only the 1094/1095 forms.
            If product = "LaserLink" Then
                cboTaxForm.Items.Add("W-2")
                cboTaxForm.Items.Add("W-3")
                cboTaxForm.Items.Add("W-2C")
                cboTaxForm.Items.Add("W-3C")
                cboTaxForm.Items.Add("1098")
                cboTaxForm.Items.Add("1098-E")
                cboTaxForm.Items.Add("1098-T")
                cboTaxForm.Items.Add("1099-A")
                cboTaxForm.Items.Add("1099-B")
                cboTaxForm.Items.Add("1099-C")
                cboTaxForm.Items.Add("1099-CAP")
                cboTaxForm.Items.Add("1099-DIV")
                cboTaxForm.Items.Add("1099-G")
                cboTaxForm.Items.Add("1099-INT")
                cboTaxForm.Items.Add("1099-LTC")
                cboTaxForm.Items.Add("1099-MISC")
                cboTaxForm.Items.Add("1099-OID")
                cboTaxForm.Items.Add("1099-PATR")

                cboTaxForm.Items.Add("1099-Q")
                cboTaxForm.Items.Add("1099-R")
                cboTaxForm.Items.Add("1099-S")
                cboTaxForm.Items.Add("1099-SA")
                cboTaxForm.Items.Add("3921")
                cboTaxForm.Items.Add("3922")
                cboTaxForm.Items.Add("5498")

                cboTaxForm.Items.Add("5498-ESA")
                cboTaxForm.Items.Add("5498-SA")
                cboTaxForm.Items.Add("W-2G")
                cboTaxForm.Items.Add("1095-B")
                cboTaxForm.Items.Add("1094-B")
                cboTaxForm.Items.Add("1095-C")
                cboTaxForm.Items.Add("1094-C")
            ElseIf product = "TFP" Then
                cboTaxForm.Items.Add("W-2")
                cboTaxForm.Items.Add("W-3")
                cboTaxForm.Items.Add("1098")
                cboTaxForm.Items.Add("1098-T")

                cboTaxForm.Items.Add("1099-B")
                cboTaxForm.Items.Add("1099-C")
                cboTaxForm.Items.Add("1099-DIV")
                cboTaxForm.Items.Add("1099-INT")
                cboTaxForm.Items.Add("1099-MISC")

                cboTaxForm.Items.Add("1099-R")
                cboTaxForm.Items.Add("1099-S")
            ElseIf product = "ACA" Then
                cboTaxForm.Items.Add("1095-B")
                cboTaxForm.Items.Add("1094-B")
                cboTaxForm.Items.Add("1095-C")
                cboTaxForm.Items.Add("1094-C")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Turns the layout choices, copy check boxes, copy option buttons and paper-type options on or
    ''' off together.
    ''' </summary>
    Private Sub EnabledCopies(ByRef bEnable As Boolean)
        opt2Up.Enabled = bEnable
        opt3Up.Enabled = bEnable
        opt4Horiz.Enabled = bEnable
        opt4Vert.Enabled = bEnable

        chkA.Enabled = bEnable
        chkB.Enabled = bEnable
        chkC.Enabled = bEnable
        chkD.Enabled = bEnable
        chk1.Enabled = bEnable
        chk2.Enabled = bEnable

        optA.Enabled = bEnable
        optB.Enabled = bEnable
        optC.Enabled = bEnable
        optD.Enabled = bEnable
        opt1.Enabled = bEnable
        opt2.Enabled = bEnable

        ' The copy option buttons are unchecked whether bEnable is True or False, so disabling and
        ' then re-enabling loses any earlier single-copy choice.
        optA.Checked = False
        optB.Checked = False
        optC.Checked = False
        optD.Checked = False
        opt1.Checked = False
        opt2.Checked = False

        optPreprinted.Enabled = bEnable
        optLaser.Enabled = bEnable


    End Sub
    Private Sub Display2NdFormAlign()

    End Sub
    ''' <summary>
    ''' Loads the stored alignment for the current form into the three alignment combos, unless the
    ''' form combo still shows the view model's SelectTaxForm text.
    ''' </summary>
    Private Sub DisplayFormAlignment()
        If cboTaxForm.Text <> _vm.SelectTaxForm Then
            Dim sForm As String

            ' When opt1096 is checked, the alignment for "1096" is loaded instead of the alignment
            ' for the form chosen in the combo.
            If opt1096.Checked = True Then sForm = "1096" Else sForm = cboTaxForm.Text

            ' DisplayAlignment is called twice with the same argument, once to test for an empty
            ' result and once to split it.
            If _vm.DisplayAlignment(sForm) <> String.Empty Then
                Dim resulpayee As String() = _vm.DisplayAlignment(sForm).Split(";"c)

                ' The result must have at least four ';'-separated fields. Field 0 is skipped, and
                ' fields 1 to 3 fill the up/down, left/right and second-form combos.
                cboLineUpDown.Text = resulpayee(1)
                cboLeftRight.Text = resulpayee(2)
                cboForm2Alignment.Text = resulpayee(3)

            End If

        End If

    End Sub


    ''' <summary>
    ''' Maps the three alignment combos to numeric offsets and writes them to the twip boxes. For
    ''' example, "0.75 Line Down" gives 15 and "0.25 Column Right" gives 3.
    ''' </summary>
    Private Sub CalculateTwip()

        ' The offsets are held as strings. The integer literals assigned below are converted
        ' implicitly, and "" marks a combo whose text matched no pattern.
        Dim upDown As String = String.Empty
        Dim leftRight As String = String.Empty
        Dim form2ND As String = String.Empty

        'up and down
        If cboLineUpDown.Text.Contains("1.00 Line Down") Then
            ' Each check overwrites the variable, so if the text contains more than one pattern,
            ' the last match in this sequence wins. Lines map to 20 per whole line, in quarter
            ' steps of 5.
            upDown = 20

        End If
        If cboLineUpDown.Text.Contains("0.75 Line Down") Then
            upDown = 15

        End If
        If cboLineUpDown.Text.Contains("0.50 Line Down") Then
            upDown = 10

        End If
        If cboLineUpDown.Text.Contains("0.25 Line Down") Then
            upDown = 5

        End If

        If cboLineUpDown.Text.Contains("1.00 Line Up") Then
            upDown = -20

        End If
        If cboLineUpDown.Text.Contains("0.75 Line Up") Then
            upDown = -15

        End If
        If cboLineUpDown.Text.Contains("0.50 Line Up") Then
            upDown = -10

        End If
        If cboLineUpDown.Text.Contains("0.25 Line Up") Then
            upDown = -5

        End If

        ' A neutral line setting gives 0, as opposed to leaving the string empty.
        If cboLineUpDown.Text.Contains("0.00 Line") Then
            upDown = 0

        End If

        'left and Right
        If cboLeftRight.Text.Contains("1.00 Column Left") Then
            ' Columns map to 10 per whole column, with quarter steps rounded to 3, 5 and 8.
            leftRight = -10

        End If
        If cboLeftRight.Text.Contains("0.75 Column Left") Then
            leftRight = -8

        End If
        If cboLeftRight.Text.Contains("0.50 Column Left") Then
            leftRight = -5

        End If
        If cboLeftRight.Text.Contains("0.25 Column Left") Then
            leftRight = -3

        End If
        If cboLeftRight.Text.Contains("1.00 Column Right") Then
            leftRight = 10

        End If
        If cboLeftRight.Text.Contains("0.75 Column Right") Then
            leftRight = 8

        End If
        If cboLeftRight.Text.Contains("0.50 Column Right") Then
            leftRight = 5

        End If
        If cboLeftRight.Text.Contains("0.25 Column Right") Then
            leftRight = 3

        End If
        If cboLeftRight.Text.Contains("0.00 Column") Then
            leftRight = 0

        End If

        'second form
        If cboForm2Alignment.Text.Contains("1.00 Line Up") Then
            ' The second-form offset uses the same line scale as the up/down combo: 20 per line
            ' and 5 per quarter.
            form2ND = -20

        End If
        If cboForm2Alignment.Text.Contains("0.75 Line Up") Then
            form2ND = -15

        End If
        If cboForm2Alignment.Text.Contains("0.50 Line Up") Then
            form2ND = -10

        End If
        If cboForm2Alignment.Text.Contains("0.25 Line Up") Then
            form2ND = -5

        End If
        If cboForm2Alignment.Text.Contains("1.00 Line Down") Then
            form2ND = 20

        End If
        If cboForm2Alignment.Text.Contains("0.75 Line Down") Then
            form2ND = 15

        End If
        If cboForm2Alignment.Text.Contains("0.50 Line Down") Then
            form2ND = 10

        End If
        If cboForm2Alignment.Text.Contains("0.25 Line Down") Then
            form2ND = 5

        End If

        If cboForm2Alignment.Text.Contains("0.00 Line") Then
            form2ND = 0

        End If

        ' Supplies the default combo texts used when a combo matched nothing.
        Dim objVm As New PrintTaxForms

        ' Unrecognised combo text counts as 0, and the combo itself is reset to the default text.
        If upDown = "" Then
            upDown = "0"
            cboLineUpDown.Text = objVm.DefaultLine
        End If

        If leftRight = "" Then
            leftRight = "0"
            cboLeftRight.Text = objVm.DefaultColumn
        End If

        If form2ND = "" Then
            form2ND = "0"
            cboForm2Alignment.Text = objVm.DefaultLine
        End If


        ' All four twip boxes start at 0, so with optLaser checked they stay 0. txtTwipUpDown2 is
        ' never set past this reset.
        ResetTwipCount()

        If optLaser.Checked = False Then

            ' Adding to 0 turns the offset string back into a number. For example, 0 + "-15"
            ' writes -15.
            txtTwipUpDown1.Text = 0 + upDown
            ' If the left/right combo shows the default column text, the offset is forced to 0
            ' whatever was parsed.
            If cboLeftRight.Text <> objVm.DefaultColumn Then
                txtTwipLeftRight.Text = 0 + leftRight
            Else
                txtTwipLeftRight.Text = 0
            End If
            txtTwip2ndForm.Text = 0 + form2ND
        End If

    End Sub


    Private Sub ResetTwipCount()
        txtTwipUpDown1.Text = 0
        txtTwipUpDown2.Text = 0
        txtTwipLeftRight.Text = 0
        txtTwip2ndForm.Text = 0

    End Sub
    Private Sub Print2NdForm()

    End Sub

    ''' <summary>
    ''' Only the up/down combo is affected; the left/right and second-form combos keep their state.
    ''' </summary>
    Private Sub EnableAlignment(ByRef bEnable As Boolean)
        cboLineUpDown.Enabled = bEnable

    End Sub

    ''' <summary>
    ''' Presets the W-2 copy check boxes according to whether the 2-up layout is chosen. It does
    ''' nothing unless optW2 is checked.
    ''' </summary>
    Private Sub W2MultiFormFormat()
        ' Without 2-up, copies B, C and 2 are checked, A, D and 1 are cleared, and the single-copy
        ' options are hidden or disabled.
        If (optW2.Checked = True And opt2Up.Checked = False) Then
            chkA.CheckState = Windows.Forms.CheckState.Unchecked
            chkB.CheckState = Windows.Forms.CheckState.Checked
            chkC.CheckState = Windows.Forms.CheckState.Checked
            chk2.CheckState = Windows.Forms.CheckState.Checked
            chkD.CheckState = Windows.Forms.CheckState.Unchecked
            chk1.CheckState = Windows.Forms.CheckState.Unchecked
            optA.Visible = False
            optB.Visible = False
            optC.Visible = False
            opt2.Visible = False

            optD.Enabled = False
            opt1.Enabled = False

            optD.Checked = False
            opt1.Checked = False

        ElseIf (optW2.Checked = True And opt2Up.Checked = True) Then
            chkB.CheckState = Windows.Forms.CheckState.Unchecked
            chkC.CheckState = Windows.Forms.CheckState.Unchecked
            chk2.CheckState = Windows.Forms.CheckState.Unchecked
            chkD.CheckState = Windows.Forms.CheckState.Unchecked
            chk1.CheckState = Windows.Forms.CheckState.Unchecked


            chkB.Enabled = True
            chkC.Enabled = True
            chk2.Enabled = True

            optA.Visible = False
            optB.Visible = False
            optC.Visible = False
            opt2.Visible = False

            optD.Enabled = False
            opt1.Enabled = False

            optB.Checked = False
            optC.Checked = False

            optD.Checked = False
            opt1.Checked = False
            opt2.Checked = False
        End If


    End Sub


    ''' <summary>
    ''' Clears the per-form flags listed here; any flag not named keeps its value.
    ''' </summary>
    Private Sub ResetTaxBoolean()
        _bW2G = False
        _b1098 = False
        _b1098E = False
        _b1098T = False
        _b1099A = False
        _b1099B = False
        _b1099C = False
        _b1099Cap = False
        _b1099Div = False
        _b1099G = False
        _b1099Int = False
        _b1099Ltc = False
        _b1099Misc = False
        _b1099Msa = False
        _b1099Oid = False
        _b1099Patr = False
        _b1099Q = False
        _b1099R = False
        _b1099S = False
        _b3921 = False
        _b3922 = False
        _b5498 = False
        _b5498Esa = False
        _b5498Msa = False

    End Sub

    Private Sub txtSearch_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSearch.TextChanged
        Dim objVm As New PrintTaxForms
        ' Text equal to the SearchRecipient placeholder is ignored, so showing the placeholder on
        ' Enter or Leave does not rebuild the recipients.
        If txtSearch.Text <> objVm.SearchRecipient Then


            ' Rebuilds the recipient lists before the selection in the active list is checked
            ' against the typed text.
            CollectingRecipients()

            If optTop.Checked = True Then

                For i As Integer = 0 To lstPayees.Items.Count - 1
                    If lstPayees.Items(i).ToString().ToLower().Contains(txtSearch.Text.Trim().ToLower()) = True Then

                    End If
                Next
                Dim searchLength As Integer = txtSearch.Text.Length
                ' A selection is kept only if the item starts with the typed text, ignoring case.
                ' An item shorter than that text never matches.
                If lstPayees.SelectedIndex <> -1 AndAlso (lstPayees.SelectedItem.ToString().Length < searchLength OrElse lstPayees.SelectedItem.ToString().Substring(0, searchLength).ToLower() <> txtSearch.Text.Substring(0, searchLength).ToLower()) Then
                    lstPayees.SelectedIndex = -1
                End If
            ElseIf optBottom.Checked = True Then

                For i As Integer = 0 To lstPrinted.Items.Count - 1
                    If lstPrinted.Items(i).ToString().ToLower().Contains(txtSearch.Text.Trim().ToLower()) = True Then

                    End If
                Next
                ' Same prefix rule as the top list, applied to the printed list. For example,
                ' typing "sm" keeps a selected "Smith" but clears a selected "Jones".
                Dim searchLength As Integer = txtSearch.Text.Length
                If lstPrinted.SelectedIndex <> -1 AndAlso (lstPrinted.SelectedItem.ToString().Length < searchLength OrElse lstPrinted.SelectedItem.ToString().Substring(0, searchLength).ToLower() <> txtSearch.Text.Substring(0, searchLength).ToLower()) Then
                    lstPrinted.SelectedIndex = -1
                End If
            End If
        End If
    End Sub
    Private Sub txtSearch_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSearch.Enter
        ' Blank or whitespace-only text is replaced by the placeholder. The Leave handler restores
        ' it only for exactly empty text.
        If Trim(txtSearch.Text) = "" Then txtSearch.Text = _vm.SearchRecipient

        txtSearch.SelectionStart = 0
        ' Selecting the whole text means the first keystroke replaces the placeholder instead of
        ' appending to it.
        txtSearch.SelectionLength = Len(txtSearch.Text)


    End Sub

    Private Sub txtSearch_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSearch.Leave
        If txtSearch.Text = "" Then
            txtSearch.Text = _vm.SearchRecipient

        End If
    End Sub
    Private Sub txtThreshold_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtThreshold.Click
        txtThreshold.SelectionStart = 0
        txtThreshold.SelectionLength = Len(txtThreshold.Text)

    End Sub

    Private Sub txtThreshold_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtThreshold.KeyPress
        ' Accepts only digits, backspace and tab, so a decimal point or minus sign cannot be
        ' typed.
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Select Case KeyAscii
            Case 48 To 57, 8, 9 'Acceptable 8 backspace, 9 tab, 48 - 57 numeric.

            Case Else
                KeyAscii = 0
        End Select
        ' Rejected keys are replaced by character 0 and marked handled, which stops them from
        ' reaching the text box.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub


    Private Sub DiplayRecipientList(ByRef bEnable As Boolean)
        lstPayees.Visible = bEnable
        lstPrinted.Visible = bEnable
        lblTopList.Visible = bEnable
        lblBottomList.Visible = bEnable

    End Sub


    ''' <summary>
    ''' Always selects optNo before showing or hiding the SSN frame, so each call resets that
    ''' choice.
    ''' </summary>
    Private Sub TruncateSsn(ByRef bEnable As Boolean)
        optNo.Checked = True
        FraSSN.Enabled = bEnable
        FraSSN.Visible = bEnable

    End Sub
    ''' <summary>
    ''' chkBB and optB2 are always hidden, whatever bEnable is. chkB2 is moved to fixed coordinates
    ''' and cleared, so the earlier check state is dropped.
    ''' </summary>
    Private Sub BonusMisc(ByRef bEnable As Boolean)
        chkBB.Visible = False
        chkB2.Visible = bEnable
        optB2.Visible = False
        optB2.Left = 84
        chkB2.Left = 14
        chkB2.Top = 81
        chkB2.CheckState = Windows.Forms.CheckState.Unchecked
        optB2.Checked = False

    End Sub
    Private Sub BNec(ByRef bEnable As Boolean)
        lbNEC.Visible = bEnable
        cbNEC.Visible = bEnable
    End Sub
    ''' <summary>
    ''' Swaps the check-box copy selectors for option buttons A to C and shows the orientation
    ''' choices. The orientation options and continuation box are cleared either way.
    ''' </summary>
    Private Sub FormatAca(ByRef bEnable As Boolean)
        fraOrientation.Visible = bEnable
        optLandscape.Checked = False
        optLandscape.Visible = bEnable
        optPortrait.Checked = False
        optPortrait.Visible = bEnable
        chkContinuation.CheckState = Windows.Forms.CheckState.Unchecked
        chkContinuation.Visible = bEnable

        optA.Visible = bEnable
        optB.Visible = bEnable
        optC.Visible = bEnable

        chkA.Visible = Not bEnable
        chkB.Visible = Not bEnable
        chkC.Visible = Not bEnable
        chkD.Visible = Not bEnable
        chk1.Visible = Not bEnable
        chk2.Visible = Not bEnable

    End Sub
    ''' <summary>
    ''' Like the copy part of FormatAca, but it also always hides the D, 1, 2 and B2 option buttons.
    ''' </summary>
    Private Sub CopySelectionForAca(ByRef bEnable As Boolean)
        optA.Visible = bEnable
        optB.Visible = bEnable
        optC.Visible = bEnable

        optD.Visible = False
        opt1.Visible = False
        opt2.Visible = False
        optB2.Visible = False

        chkA.Visible = Not bEnable
        chkB.Visible = Not bEnable
        chkC.Visible = Not bEnable
        chkD.Visible = Not bEnable
        chk1.Visible = Not bEnable
        chk2.Visible = Not bEnable
    End Sub

    ''' <summary>
    ''' Child positions match Fra1096Standard; only the frame height differs, by 26.
    ''' </summary>
    Private Sub Fra1096Expand()
        fra96Info.Height = 258
        lblMethod.Top = 16
        cboMethod.Top = 30
        lblFormsFiled.Top = 58
        txtCount.Top = 72
        lblTotalAmount.Top = 100
        txtAmt.Top = 114
        lblFedTax.Top = 144
        txtFedTax.Top = 158
        lblFormsPrinted.Top = 188
        txtPrinted.Top = 202
        ' The state label and combo sit at 235 and 232. At the standard height of 232 they start
        ' at or below the frame's lower edge, and only the expanded height leaves room for them.
        lblState.Top = 235
        cboState.Top = 232
    End Sub

    Private Sub Fra1096Standard()
        fra96Info.Height = 232
        lblMethod.Top = 16
        cboMethod.Top = 30
        lblFormsFiled.Top = 58
        txtCount.Top = 72
        lblTotalAmount.Top = 100
        txtAmt.Top = 114
        lblFedTax.Top = 144
        txtFedTax.Top = 158
        lblFormsPrinted.Top = 188
        txtPrinted.Top = 202
        lblState.Top = 235
        cboState.Top = 232
    End Sub
    ''' <summary>
    ''' Decides whether chkTotal shows. chkVoid ends hidden on every path here.
    ''' </summary>
    Private Sub DisplayPrintTotalBox()
        _intCount = 0
        ' For these selections, both boxes are hidden and cleared and the routine returns before
        ' the copy checks below. With W-2G, this happens only when 2-up is off.
        If (cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2g) And opt2Up.Checked = False) _
            Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._3922) Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1098e) _
            Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1098t) _
            Or opt1094B.Checked = True Or opt1094C.Checked = True _
            Or optW3.Checked = True Or optW3C.Checked = True Or opt1096.CheckState = 1 Then
            chkTotal.Visible = False
            chkVoid.Visible = False
            chkTotal.CheckState = Windows.Forms.CheckState.Unchecked
            chkVoid.CheckState = Windows.Forms.CheckState.Unchecked
            Exit Sub
        End If

        ' If both list flags are set, the printed list's selection count overwrites the payee
        ' list's count.
        If _bList1 = True Then
            _intCount = lstPayees.SelectedItems.Count
        End If

        If _bList2 = True Then
            _intCount = lstPrinted.SelectedItems.Count
        End If

        If _intCount = 0 Then
            chkTotal.Visible = False
            chkVoid.Visible = False
            chkTotal.CheckState = Windows.Forms.CheckState.Unchecked
            chkVoid.CheckState = Windows.Forms.CheckState.Unchecked
        ElseIf _intCount > 0 Then
            ' Totals are offered only when neither chkBB nor chkB2 is checked. For W-2G, 1099-LTC,
            ' 1099-PATR, 1099-CAP and 3921 this requires copy D; for any other form it requires
            ' copy C.
            If chkBB.CheckState = 0 And chkB2.CheckState = 0 Then
                If ((cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2g) _
                    Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099ltc) _
                    Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099patr) _
                    Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099cap) _
                    Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._3921)) And chkD.CheckState = Windows.Forms.CheckState.Checked) _
                    Or (cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._W2g) And cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1099ltc) _
                    And cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._3921) And cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1099patr) _
                    And cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1099cap) And chkC.CheckState = Windows.Forms.CheckState.Checked) Then
                    chkTotal.Visible = True
                End If
            End If

            chkVoid.Visible = False
            ' These options override the copy check just above and keep both boxes hidden.
            If optW3.Checked = True Or optW3C.Checked = True Or opt1096.CheckState = 1 Or opt1095B.Checked = True Or opt1095C.Checked = True Or opt1094B.Checked = True _
                Or opt1094C.Checked = True Then
                chkTotal.Visible = False
                chkVoid.Visible = False
            End If

        End If

        ' This runs after the count logic, so a checked copy C on a form outside the five listed
        ' shows chkTotal even when the count is 0, when chkBB or chkB2 is checked, or when a
        ' 1094/1095 option hid it above.
        If chkC.CheckState = 1 Then
            If cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._W2g) And cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1099patr) _
                And cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1099ltc) And cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1099cap) _
                And cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._3921) Then
                chkTotal.Visible = True
            End If
        End If
        ' The routine's final step: when optW2G is checked, chkVoid is hidden.
        If optW2G.Checked = True Then
            chkVoid.Visible = False
        End If
    End Sub


End Class
