' Handles the Print button of the tax-form printing window. It checks the form, copy, layout and
' orientation choices, then builds a work list of recipient tags in lstSSN from whichever list box
' is active. It asks the user for a printer and hands the work list to the view model of the
' selected form type, which prepares, prints and marks the records printed. The flags _bList1 and
' _bList2, the option buttons and check boxes, and the hidden text boxes txtRecipId and txtTrans
' carry state between these steps. When the instructions box is checked, only the instructions
' print and the rest of the flow is skipped.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.WinForms

Imports System.Windows.Forms

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        ' Layout label passed to the W-3, W-3C, 1094-B and 1094-C print calls; the 1096 call
        ' passes the same text as a literal.
        Dim strPreprint As String = "PrePrinted"
        Dim strFormName As String = String.Empty
        Dim tmpFormTyp As String
        ' Keeps its default value, DialogResult.None, when the e-file reminder is not shown, so
        ' the print path below still runs.
        Dim DisplayMsg6 As DialogResult
        Dim intResponse As Integer
        Dim i As Integer
        Dim strPayeeMessage As String
        Dim intRIP As Integer

        Dim strSSN As String
        Dim strID As String
        Dim strTag As String
        Dim blnPrinterChanged As Boolean = False

        Try
            tmpFormTyp = String.Empty

            ' Runs before any validation, so it happens even when a later check exits without
            ' printing.
            _vm.RemoveTempPdf()

            ' The reminder appears only when both the host setting and CheckEfileShow allow it;
            ' its Left is set one pixel past this form's width.
            If _currMdiHostVm.CheckEfilePopUp AndAlso CheckEfileShow() Then
                Dim eRemind = New EfileEncourage() With {.Left = Me.Width + 1}

                DisplayMsg6 = eRemind.ShowDialog()
            End If

            ' Pressing OK on the reminder ends the handler without printing; any other result, or
            ' no reminder at all, continues.
            If DisplayMsg6 <> Windows.Forms.DialogResult.OK Then
                ' Ten spaces separate the record ID from the two-character trans suffix in every
                ' tag. For example, ID 12345 with a column value ending in 07 gives "12345" plus
                ' ten spaces plus "07". Later steps read the tag back with StringUtil.GetLeft(…,
                ' 9) and GetRight(…, 3), both trimmed, so the ID part is expected to fit in nine
                ' characters.
                Dim strTagRev As String = New String(" "c, 10)
                ' Supplies the select-all caption and the reserved trans values used for the void
                ' and totals tags.
                Dim strMessages = New ViewModel.PrintTaxForms()

                ' Instruction printing is exclusive. It clears the selection in whichever list
                ' holds rows, or in the active list when both do, prints the instructions,
                ' unchecks the box and exits. No form prints and no printer is switched in this
                ' run.
                If chkPrintInstructions.CheckState = CheckState.Checked Then
                    If lstPayees.Items.Count = 0 And lstPrinted.Items.Count > 0 Then
                        For i = 0 To lstPrinted.Items.Count - 1
                            lstPrinted.SetSelected(i, False)
                        Next i
                    ElseIf lstPrinted.Items.Count = 0 And lstPayees.Items.Count > 0 Then
                        For i = 0 To lstPayees.Items.Count - 1
                            lstPayees.SetSelected(i, False)
                        Next i
                    ElseIf lstPayees.Items.Count > 0 And lstPrinted.Items.Count > 0 Then
                        If _bList1 = True Then
                            For i = 0 To lstPayees.Items.Count - 1
                                lstPayees.SetSelected(i, False)
                            Next i
                        ElseIf _bList2 = True Then
                            For i = 0 To lstPrinted.Items.Count - 1
                                lstPrinted.SetSelected(i, False)
                            Next i
                        End If
                    End If

                    Call TaxFormInstructions()
                    chkPrintInstructions.CheckState = CheckState.Unchecked

                    cmdSelectAll.Text = strMessages.SelectAllRecipients

                    Exit Sub
                Else
                    ' A visible message label blocks printing without any prompt.
                    If lblMessage.Visible = True Then Exit Sub
                    ' The year checks below apply only when a company ID is entered.
                    If txtCompID.Text <> "" Then
                        If optW3.Checked = True And cboState.Visible = True And Trim(cboState.Text) = "" Then
                        End If
                        If optW2C.Checked = True And Trim(cboYearW2C.Text) = "" Then
                            MsgBox("Please select the year to report W-2C tax.", MsgBoxStyle.Information, "Print Tax Form")
                            Exit Sub
                        ElseIf optW3C.Checked = True And Trim(cboYear.Text) = "" Then
                            MsgBox("Please select the year to report W3C tax.", MsgBoxStyle.Information, "Print Tax Form")
                            Exit Sub
                        End If
                    End If

                    ' lstSSN is the work list for this run; every later step reads recipient IDs
                    ' and trans values from it, so it is cleared before being rebuilt.
                    intRIP = 0
                    lstSSN.Items.Clear()
                    txtLink.Text = StrFormLink
                    ' _bList1 takes the selection from lstPayees and _bList2 from lstPrinted; if
                    ' neither is set, the work list stays empty.
                    If _bList1 = True Then
                        For Each o As DataRowView In lstPayees.SelectedItems
                            strID = CType(o, DataRowView)(0).ToString
                            strSSN = Trim$(StringUtil.GetRight(CType(o, DataRowView)(1).ToString, 2))
                            strTag = strID & strTagRev & strSSN
                            lstSSN.Items.Add(strTag)
                        Next
                        ' In 2-up layout for payee forms (not W-2C, W-3, W-3C, 1096 or ACA forms),
                        ' a checked Total box appends one totals tag with the reserved ID 99999.
                        If opt2Up.Checked = True And optW2C.Checked = False And optW3.Checked = False And optW3C.Checked = False And opt1096.CheckState = CheckState.Unchecked And opt1095B.Checked = False And opt1095C.Checked = False And opt1094B.Checked = False And opt1094C.Checked = False Then
                            If chkTotal.CheckState = CheckState.Checked Then
                                lstSSN.Items.Add("99999" + strTagRev + strMessages.ValueOfTransIdForTotals)
                            End If
                        End If
                        If opt3Up.Checked = True AndAlso optW2.Checked = False Then
                            _intTotal = lstSSN.Items.Count
                            If chkTotal.CheckState = CheckState.Checked Then
                                ' Pads the 3-up sheet. Counts of 1 or 3n+1 get a void tag plus a
                                ' totals tag, so 4 becomes 6. Counts of 3n get only a totals tag,
                                ' so 3 becomes 4. Counts of 2 or 3n+2 get a totals tag, so 5
                                ' becomes 6. A count of 0 matches no branch, and nothing is added.
                                If (_intTotal > 3 AndAlso _intTotal Mod 3 = 1) OrElse _intTotal = 1 Then
                                    lstSSN.Items.Add("99999" + strTagRev + strMessages.ValueOfTransIdForVoid)
                                    lstSSN.Items.Add("99999" + strTagRev + strMessages.ValueOfTransIdForTotals)
                                ElseIf _intTotal >= 3 AndAlso _intTotal Mod 3 = 0 Then
                                    lstSSN.Items.Add("99999" + strTagRev + strMessages.ValueOfTransIdForTotals)
                                ElseIf _intTotal = 2 OrElse (_intTotal > 3 AndAlso _intTotal Mod 3 = 2) Then
                                    lstSSN.Items.Add("99999" + strTagRev + strMessages.ValueOfTransIdForTotals)
                                End If
                            End If
                        End If
                    ElseIf _bList2 = True Then
                        ' Same tag building and 2-up/3-up padding as above, taken from the
                        ' already-printed list instead.
                        For Each o As DataRowView In lstPrinted.SelectedItems
                            strID = CType(o, DataRowView)(0).ToString
                            strSSN = Trim$(StringUtil.GetRight(CType(o, DataRowView)(1).ToString, 2))
                            strTag = strID & strTagRev & strSSN
                            lstSSN.Items.Add(strTag)
                        Next
                        If opt2Up.Checked = True And optW2C.Checked = False And optW3.Checked = False And optW3C.Checked = False And opt1096.CheckState = CheckState.Unchecked And opt1095B.Checked = False And opt1095C.Checked = False And opt1094B.Checked = False And opt1094C.Checked = False Then
                            If chkTotal.CheckState = CheckState.Checked Then
                                lstSSN.Items.Add("99999" + strTagRev + strMessages.ValueOfTransIdForTotals)
                            End If
                        End If
                        If opt3Up.Checked = True AndAlso optW2.Checked = False Then
                            _intTotal = lstSSN.Items.Count
                            If chkTotal.CheckState = CheckState.Checked Then
                                If (_intTotal > 3 AndAlso _intTotal Mod 3 = 1) OrElse _intTotal = 1 Then
                                    lstSSN.Items.Add("99999" + strTagRev + strMessages.ValueOfTransIdForVoid)
                                    lstSSN.Items.Add("99999" + strTagRev + strMessages.ValueOfTransIdForTotals)
                                ElseIf _intTotal >= 3 AndAlso _intTotal Mod 3 = 0 Then
                                    lstSSN.Items.Add("99999" + strTagRev + strMessages.ValueOfTransIdForTotals)
                                ElseIf _intTotal = 2 OrElse (_intTotal > 3 AndAlso _intTotal Mod 3 = 2) Then
                                    lstSSN.Items.Add("99999" + strTagRev + strMessages.ValueOfTransIdForTotals)
                                End If
                            End If
                        End If
                    End If
                    ' W-3, W-3C, 1094-B, 1094-C and 1096 skip this check. For the other forms, an
                    ' empty list is refused, and so is a single tag when Total is checked. In 2-up
                    ' that single tag is the totals row added above with no payee selected.
                    If optW3.Checked = False And optW3C.Checked = False And opt1094B.Checked = False And opt1094C.Checked = False And opt1096.CheckState = CheckState.Unchecked Then
                        If lstSSN.Items.Count = 0 OrElse (lstSSN.Items.Count = 1 AndAlso chkTotal.CheckState = CheckState.Checked) Then
                            MsgBox("Please select recipient(s)/payee(s) to print.", MsgBoxStyle.Information, "Print Tax Form")
                            Exit Sub
                        End If
                    End If

                    Call CalculateTwip()
                    ' Either pre-printed or laser stock must be chosen before any form prints.
                    If optPreprinted.Checked = False And optLaser.Checked = False Then
                        MsgBox("Please select Printing option (Pre-printed or Laser Generated) to print.", MsgBoxStyle.Information, "Tax Form Printing")
                        Exit Sub
                    End If

                    ' ACA forms
                    If opt1095B.Checked = True OrElse opt1095C.Checked = True OrElse opt1094B.Checked = True OrElse opt1094C.Checked = True Then
                        ' For ACA forms the single-choice A/B/C option buttons overwrite the copy
                        ' check boxes, so only the chosen copy stays checked when one of them is
                        ' set.
                        If optA.Checked = True Then
                            chkA.CheckState = CheckState.Checked
                            chkB.CheckState = CheckState.Unchecked
                            chkC.CheckState = CheckState.Unchecked
                        End If
                        If optB.Checked = True Then
                            chkA.CheckState = CheckState.Unchecked
                            chkB.CheckState = CheckState.Checked
                            chkC.CheckState = CheckState.Unchecked
                        End If
                        If optC.Checked = True Then
                            chkA.CheckState = CheckState.Unchecked
                            chkB.CheckState = CheckState.Unchecked
                            chkC.CheckState = CheckState.Checked
                        End If
                    End If

                    ' At least one copy check box must be set, whatever the form type.
                    If chkA.CheckState = CheckState.Unchecked And
                            chkB.CheckState = CheckState.Unchecked And
                            chkC.CheckState = CheckState.Unchecked And
                            chkD.CheckState = CheckState.Unchecked And
                            chk1.CheckState = CheckState.Unchecked And
                            chk2.CheckState = CheckState.Unchecked And
                            chkB2.CheckState = CheckState.Unchecked Then
                        MsgBox("Please select Copy option to print.", MsgBoxStyle.Information, "Tax Form Printing")
                        Exit Sub
                    End If

                    ' Orientation is required only for copy B or C of the 1095-B and 1095-C.
                    If opt1095B.Checked = True OrElse opt1095C.Checked = True Then
                        If chkB.CheckState = CheckState.Checked OrElse chkC.CheckState = CheckState.Checked Then
                            If optPortrait.Checked = False AndAlso optLandscape.Checked = False Then
                                MsgBox("Please select Portrait or Landscape orientation to print.", MsgBoxStyle.Information, "Tax Form Printing")
                                Exit Sub
                            End If
                        End If
                    End If

                    Dim printDialog As New PrintDialog

                    ' The chosen printer becomes the Windows default. It is set back to the host's
                    ' default printer at the end of this block, and on any Exit Sub or exception
                    ' after this point in the Finally below.
                    If printDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                        ' The default is switched only when the chosen printer is not already the
                        ' default, and only then is the flag set for the Finally.
                        If Not printDialog.PrinterSettings.IsDefaultPrinter Then
                            SetDefaultPrinter(printDialog.PrinterSettings.PrinterName)
                            blnPrinterChanged = True
                        End If
                    Else
                        ' Cancelling the printer dialog exits before any printer change, so
                        ' nothing needs restoring.
                        Exit Sub
                    End If


                    ' From here each checked form option runs its own prepare and print sequence.
                    ' The W-2 always prints through the 2-up routine, with the work-list index
                    ' reset first.
                    If optW2.Checked = True Then
                        intRIP = 0
                        PrintForm2Up("Print", "")
                    End If
                    If optW2C.Checked = True Then
                        ' Prepares one W-2C per work-list tag, splitting each tag into recipient
                        ' ID and trans through the hidden text boxes.
                        While intRIP <> lstSSN.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intRIP).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intRIP).ToString, 3))
                            _vmw2C.PrepareW2C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            intRIP += 1
                        End While
                        ' When several copy boxes are checked, the last match in the order A, B,
                        ' C, D, 1, 2 wins; for example, A and C checked print copy C.
                        If chkA.CheckState = CheckState.Checked Then
                            tmpFormTyp = "A"
                        End If
                        If chkB.CheckState = CheckState.Checked Then
                            tmpFormTyp = "B"
                        End If
                        If chkC.CheckState = CheckState.Checked Then
                            tmpFormTyp = "C"
                        End If
                        If chkD.CheckState = CheckState.Checked Then
                            tmpFormTyp = "D"
                        End If
                        If chk1.CheckState = CheckState.Checked Then
                            tmpFormTyp = "1"
                        End If
                        If chk2.CheckState = CheckState.Checked Then
                            tmpFormTyp = "2"
                        End If

                        _vmw2C.PrintW2C("Print", tmpFormTyp, txtTwipUpDown1.Text, txtTwipLeftRight.Text)
                        ' After the print call, each tag in the work list is passed to
                        ' SetPrintedW2C with its recipient ID and trans.
                        For intRIP = 0 To lstSSN.Items.Count - 1
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intRIP).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intRIP).ToString, 3))
                            _vmw2C.SetPrintedW2C(txtRecipId.Text, txtTrans.Text)
                        Next
                    End If
                    If optW3C.Checked = True Then
                        ' The W-3C is prepared only when a year is chosen, but PrintW3C runs
                        ' either way.
                        If cboYear.Text <> "" Then

                            ' Any state other than X is announced to the user before printing.
                            If cboState3C.Text.ToString <> "X" Then
                                strPayeeMessage = "you are viewing/printing " & cboState3C.Text.ToString & " state of W-3C."
                                MsgBox(strPayeeMessage, MsgBoxStyle.OkOnly, "W-3C")
                            End If

                            Dim strStateCorrect As String = ""
                            Dim strStateIdNumCorrect As String = ""
                            Dim strStateCode As String = ""
                            Dim strStateIdNum As String = ""
                            ' A state text of one character or less leaves all four state strings
                            ' empty. Otherwise the row in PrintTaxW3C.DtTaxStates whose Id equals
                            ' the selected value supplies them; if several rows match, the last
                            ' one wins.
                            If Len(cboState3C.Text) > 1 Then

                                For Each rowState As DataRow In PrintTaxW3C.DtTaxStates.Rows
                                    If rowState("Id") = cboState3C.SelectedValue Then
                                        strStateCorrect = rowState("StateCodeCorrect").ToString
                                        strStateIdNumCorrect = rowState("StateIdCorrect").ToString
                                        strStateCode = rowState("StateCode").ToString
                                        strStateIdNum = rowState("StateId").ToString
                                    End If
                                Next
                            End If
                            _vmw3C.PrepareW3CByFilerByState(txtCompID.Text, strStateCorrect, strStateIdNumCorrect, strStateCode, strStateIdNum, cboYear.Text)

                        End If
                        _vmw3C.PrintW3C("Print", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, strPreprint)
                        ' After a summary form prints, copy A and pre-printed stock are
                        ' re-selected for the next run.
                        chkA.CheckState = CheckState.Checked
                        optPreprinted.Checked = True
                    End If
                    If optW3.Checked = True Then
                        ' With no printed-list selection, the W-3 covers the whole filer for the
                        ' chosen state.
                        If _bList2 = False OrElse (_bList2 = True AndAlso lstSSN.Items.Count < 1) Then
                            _vmw3.PrepareW3ByFilerByState(txtCompID.Text, cboState.Text, txtStateId.Text)

                        End If
                        If _bList2 = True And lstSSN.Items.Count > 0 Then

                            strPayeeMessage = "Would you like to print W-3 form for " & lstSSN.Items.Count & " payee(s) only?" + vbCrLf
                            strPayeeMessage += "Click YES to print W-3 form for those payees." + vbCrLf
                            strPayeeMessage += "Click NO to print W-3 form for the payer." + vbCrLf
                            strPayeeMessage += "Click CANCEL to terminate this process."

                            ' OkCancel Or AbortRetryIgnore is 1 Or 2 = 3, the YesNoCancel style,
                            ' so the box offers Yes, No and Cancel.
                            intResponse = MsgBox(strPayeeMessage, MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "Print Tax Form")
                            ' Yes narrows the W-3 to the listed payees. All W-2s are reverted to
                            ' unfinished, each listed one is converted back to finished, the W-3
                            ' is prepared, and then all W-2s are marked finished again. The
                            ' prepare call sits between the two conversions.
                            If intResponse = MsgBoxResult.Yes Then
                                _vmw3.RevertW2ToUnFinished()
                                intRIP = 0
                                While intRIP <> lstSSN.Items.Count
                                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intRIP).ToString, 9))
                                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intRIP).ToString, 3))
                                    _vmw3.ConvertListOfFinishedW2(txtRecipId.Text, txtTrans.Text)
                                    intRIP += 1
                                End While
                                _vmw3.PrepareW3ByFilerByState(txtCompID.Text, cboState.Text, txtStateId.Text)
                                _vmw3.ConvertAllW2ToFinished()
                            ElseIf intResponse = MsgBoxResult.No Then
                                lstSSN.Items.Clear()
                                _vmw3.PrepareW3ByFilerByState(txtCompID.Text, cboState.Text, txtStateId.Text)
                            ElseIf intResponse = MsgBoxResult.Cancel Then

                                ' Cancel exits before printing. The default printer is set back in
                                ' the Finally below.
                                lstSSN.Items.Clear()
                                Exit Sub
                            End If
                        End If
                        _vmw3.PrintW3("Print", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, strPreprint)
                        chkA.CheckState = CheckState.Checked
                        optPreprinted.Checked = True
                    End If
                    ' The 1095-B and 1095-C share PrintAca with the same argument.
                    If opt1095B.Checked = True Then
                        PrintAca("Print")
                    End If
                    If opt1095C.Checked = True Then
                        PrintAca("Print")
                    End If
                    If opt1094B.Checked = True Then
                        ' The 1094-B prints only on pre-printed stock with copy A checked, and
                        ' needs at least one policy holder in the work list.
                        If optPreprinted.Checked = False Or chkA.CheckState = CheckState.Unchecked Then
                            MsgBox("Please select Printing and Copy options to print 1094-B.", MsgBoxStyle.Information, "Print Tax Form")
                            Exit Sub
                        End If

                        If lstSSN.Items.Count = 0 Then
                            MsgBox("Please select policy holder(s) to print their 1094-B.", MsgBoxStyle.Information, "Print Tax Form")
                            Exit Sub
                        End If

                        ' An uncorrected 1094-B prompts only when the selection came from
                        ' lstPayees; a corrected one prints after a notice. Prepare1094B receives
                        ' the tag count, not the tags themselves.
                        If chkCorrected.CheckState = CheckState.Unchecked Then
                            If _bList1 = True And lstSSN.Items.Count > 0 Then
                                strPayeeMessage = "Would you like to print 1094-B form for " & lstSSN.Items.Count & " policy holder(s) only?" + vbCrLf
                                strPayeeMessage += "Click YES to print 1094-B form for those policy holders." + vbCrLf
                                strPayeeMessage += "Click NO to terminate this process."
                                intResponse = MsgBox(strPayeeMessage, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Print Tax Form")
                                If intResponse = MsgBoxResult.Yes Then
                                    _vm1094B.Prepare1094B(txtCompID.Text, lstSSN.Items.Count)
                                    _vm1094B.Print1094B("Print", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, strPreprint)
                                ElseIf intResponse = MsgBoxResult.No Then
                                    lstSSN.Items.Clear()
                                    Exit Sub
                                End If
                            End If
                        ElseIf chkCorrected.CheckState = CheckState.Checked And lstSSN.Items.Count > 0 Then
                            MsgBox("You are about to print 1094-B tax correction.", MsgBoxStyle.Information, "Print Tax Form")
                            _vm1094B.Prepare1094B(txtCompID.Text, lstSSN.Items.Count)
                            _vm1094B.Print1094B("Print", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, strPreprint)
                        ElseIf chkCorrected.CheckState = CheckState.Checked And lstSSN.Items.Count = 0 Then
                            MsgBox("Please select policy holder(s) to print their 1094-B correction.", MsgBoxStyle.Information, "Print Tax Form")
                            Exit Sub
                        End If

                        ' Runs for every tag once the branch above finishes without exiting.
                        For intRIP = 0 To lstSSN.Items.Count - 1
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intRIP).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intRIP).ToString, 3))
                            _vm1094B.SetPrinted1094B(txtRecipId.Text, txtTrans.Text)
                        Next


                    End If
                    If opt1094C.Checked = True Then
                        ' The 1094-C follows the same stock, copy and non-empty list rules as the
                        ' 1094-B.
                        If optPreprinted.Checked = False Or chkA.CheckState = CheckState.Unchecked Then
                            MsgBox("Please select Printing and Copy options to print 1094-C.", MsgBoxStyle.Information, "Print Tax Form")
                            Exit Sub
                        End If

                        If lstSSN.Items.Count = 0 Then
                            MsgBox("Please select employee(s) to print their 1094-C.", MsgBoxStyle.Information, "Print Tax Form")
                            Exit Sub
                        End If

                        Dim blnPrint1094C As Boolean
                        ' Page 1 asks for confirmation through Print1094Cmsg bound to the company
                        ' ID, and its MsgResult decides whether anything prints. Pages 2 and 3
                        ' skip that dialog.
                        If optPage1.Checked Then
                            Dim Frm1094Cmsg As New Print1094Cmsg(_currMdiHostVm, Nothing) With {.RecipId = txtCompID.Text}
                            Frm1094Cmsg.ShowDialog()
                            blnPrint1094C = Frm1094Cmsg.MsgResult
                        Else
                            blnPrint1094C = True
                        End If
                        If blnPrint1094C Then
                            ' strFormName names the checked page and is passed to Print1094C.
                            If optPage1.Checked = True Then
                                strFormName = "Page 1"
                            End If
                            If optPage2.Checked = True Then
                                strFormName = "Page 2"
                            End If
                            If optPage3.Checked = True Then
                                strFormName = "Page 3"
                            End If
                            strPayeeMessage = "Would you like to print 1094-C form for " & lstSSN.Items.Count & " employee(s) only?" & vbCrLf
                            strPayeeMessage += "Click YES to print 1094-C form for those employees." + vbCrLf
                            strPayeeMessage += "Click NO to terminate this process."
                            ' An uncorrected 1094-C prints only after Yes; a corrected one prints
                            ' after a notice, and a correction with no tags exits.
                            If chkCorrected.CheckState = CheckState.Unchecked Then
                                If lstSSN.Items.Count > 0 Then
                                    intResponse = MsgBox(strPayeeMessage, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Print Tax Form")
                                    If intResponse = MsgBoxResult.Yes Then
                                        _vm1094C.Prepare1094C(txtCompID.Text, lstSSN.Items.Count)
                                        _vm1094C.Print1094C("Print", txtTwipUpDown1.Text, txtTwipLeftRight.Text, strPreprint, strFormName)
                                    ElseIf intResponse = MsgBoxResult.No Then
                                        lstSSN.Items.Clear()
                                        Exit Sub
                                    End If
                                End If
                            ElseIf chkCorrected.CheckState = CheckState.Checked And lstSSN.Items.Count > 0 Then
                                MsgBox("You are about to print 1094-C tax correction.", MsgBoxStyle.Information, "Print Tax Form")
                                _vm1094C.Prepare1094C(txtCompID.Text, lstSSN.Items.Count)
                                _vm1094C.Print1094C("Print", txtTwipUpDown1.Text, txtTwipLeftRight.Text, strPreprint, strFormName)
                            ElseIf chkCorrected.CheckState = CheckState.Checked And lstSSN.Items.Count = 0 Then
                                MsgBox("Please select employee(s) to print their 1094-C correction.", MsgBoxStyle.Information, "Print Tax Form")
                                Exit Sub
                            End If

                            'Sets the form status of printed to True, so that the forms won't be printed in the next attempt
                            For intRIP = 0 To lstSSN.Items.Count - 1
                                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intRIP).ToString, 9))
                                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intRIP).ToString, 3))
                                _vm1094C.SetPrinted1094C(txtRecipId.Text, txtTrans.Text)
                            Next
                        End If
                    End If

                    ' Each 1099-family, W-2G, 1098, 3921, 3922 and 5498 option routes to the 2-up
                    ' or 3-up printer fixed for that form, not to the layout options. All of them
                    ' are skipped when 1096 is checked.
                    If optW2G.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm2Up("Print", "")
                    End If
                    If opt99A.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt99B.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm2Up("Print", "")
                    End If
                    If opt99C.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt99CAP.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt99DIV.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm2Up("Print", "")
                    End If
                    If opt99G.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt99INT.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm2Up("Print", "")
                    End If
                    If opt99LTC.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt99MISC.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm2Up("Print", "")
                    End If
                    If opt99MSA.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt99OID.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm2Up("Print", "")
                    End If
                    If opt99PATR.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt99Q.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt99R.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm2Up("Print", "")
                    End If
                    If opt99S.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt98.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm2Up("Print", "")
                    End If
                    If opt98E.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt98T.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt3921.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt3922.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt5498.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm2Up("Print", "")
                    End If
                    If opt5498ESA.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If
                    If opt5498MSA.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                        PrintForm3Up("Print")
                    End If


                    ' strFormT 0 is the normal 1096 and 1 the corrected one; a correction needs at
                    ' least one tag in the work list.
                    If opt1096.CheckState = CheckState.Checked Then
                        Dim strFormT As Integer = 0 ' 0 = normal form
                        If chkCorrected.CheckState = CheckState.Checked AndAlso lstSSN.Items.Count > 0 Then
                            strFormT = 1
                            MsgBox("You are about to print 1096 tax form correction.", MsgBoxStyle.Information, "Print Tax Form")
                        ElseIf chkCorrected.CheckState = CheckState.Checked AndAlso lstSSN.Items.Count = 0 Then
                            MsgBox("Please select payee(s) to print their 1096 correction.", MsgBoxStyle.Information, "Print Tax Form")
                            Exit Sub
                        End If

                        ' Without a printed-list selection, the work list is cleared and the 1096
                        ' covers the payer, prepared by filing method.
                        If _bList2 = False OrElse (_bList2 = True AndAlso lstSSN.Items.Count < 1) Then
                            lstSSN.Items.Clear()
                            _vm1096.Prepare1096ByMethod(txtCompID.Text, _taxFormTable, GetFillingMethod(), strFormT)
                        End If
                        If _bList2 = True AndAlso lstSSN.Items.Count > 0 Then

                            strPayeeMessage = "Would you like to print 1096 form for " & lstSSN.Items.Count & " payee(s) only?" + vbCrLf
                            strPayeeMessage += "Click YES to print 1096 form for those payees." + vbCrLf
                            strPayeeMessage += "Click NO to print 1096 form for the payer." + vbCrLf
                            strPayeeMessage += "Click CANCEL to terminate this process."
                            ' The same 1 Or 2 = 3 style composite gives a Yes, No and Cancel box.
                            intResponse = MsgBox(strPayeeMessage, MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "Print Tax Form")
                            ' Yes follows the same revert, convert, prepare and mark-finished
                            ' order as the W-3, applied to _taxFormTable.
                            If intResponse = MsgBoxResult.Yes Then
                                _vm1096.RevertTaxFormToUnFinished(_taxFormTable)
                                intRIP = 0
                                While intRIP <> lstSSN.Items.Count
                                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intRIP).ToString, 9))
                                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intRIP).ToString, 3))
                                    _vm1096.ConvertListOfFinishedTaxForm(_taxFormTable, txtRecipId.Text, txtTrans.Text)
                                    intRIP += 1
                                End While
                                _vm1096.Prepare1096ByMethod(txtCompID.Text, _taxFormTable, GetFillingMethod(), strFormT)
                                _vm1096.ConvertAllToFinished(_taxFormTable)
                            ElseIf intResponse = MsgBoxResult.No Then
                                lstSSN.Items.Clear()
                                _vm1096.Prepare1096ByMethod(txtCompID.Text, _taxFormTable, GetFillingMethod(), strFormT)
                            ElseIf intResponse = MsgBoxResult.Cancel Then

                                lstSSN.Items.Clear()
                                Exit Sub
                            End If
                        End If
                        ' The 1096 always prints as copy A on pre-printed stock, whatever copy and
                        ' stock options were set earlier.
                        _vm1096.Print1096("Print", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, "PrePrinted")

                        chkA.CheckState = CheckState.Checked
                        optPreprinted.Checked = True
                    End If
                    ' Resets the window for the next run: the second-form box is hidden, the
                    ' select-all caption is restored, the list boxes and 1094 button are reset,
                    ' and the hidden recipient fields and both work lists are cleared.
                    chkSecondForm.CheckState = CheckState.Unchecked
                    chkSecondForm.Visible = False

                    cmdSelectAll.Text = strMessages.SelectAllRecipients

                    ResetListboxes()

                    ResetButton1094()
                    ResetListboxes()
                    txtRecipId.Text = ""
                    txtTrans.Text = ""
                    lstSSN.Items.Clear()
                    lstTemp.Items.Clear()

                    ' Runs on the success path even when no printer was switched.
                    SetDefaultPrinter(_currMdiHostVm.DefaultPrinter)
                End If
            End If
        Catch exc As Exception

            ' Errors whose message mentions the RPC server are reported as a printer problem; any
            ' other error shows its own message.
            If exc.Message.Contains("RPC server") = True Then
                MsgBox("There is error in the selected printer.  Please check your printer and try to print again.", MsgBoxStyle.Information, "Printer")
            Else
                MsgBox(exc.Message, MsgBoxStyle.Critical, "Printing Issue")
            End If

        Finally
            If blnPrinterChanged Then
                SetDefaultPrinter(_currMdiHostVm.DefaultPrinter)
            End If
        End Try

    End Sub


End Class
