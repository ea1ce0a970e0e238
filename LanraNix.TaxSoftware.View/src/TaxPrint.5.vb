' Previews whichever tax forms are selected on the print form by passing the mode "View" to shared
' helpers (PrintForm2Up, PrintForm3Up, PrintAca) or to per-form view models that are prepared
' first and then printed. Each form option is tested in its own If block, so the 1096 checkbox
' runs alongside any other checked form. lstSSN holds the chosen recipients: each item is split
' into an id (left nine characters) and a transaction (right three characters), which pass through
' txtRecipId and txtTrans to the view-model calls. For W-3 and 1096 the user can limit the summary
' to the listed recipients; finished status is then reverted, rebuilt for only those entries, and
' restored to all after preparation.
Option Explicit On
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities


Partial Friend Class TaxPrint
	Inherits System.Windows.Forms.Form

    Private Sub cmdPreview_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdPreview.Click
        Dim bResponse As Integer
        Dim i As Integer
        ' Passed as the paper option to the W-3C, W-3, 1094-B, 1094-C and 1096 print calls; no
        ' branch here changes it.
        Dim optID As String = "PrePrinted"
        Dim sCopyFormat As String = String.Empty
        Dim sFormat As String = String.Empty
        Dim s1094Format As String = String.Empty

        ' One counter serves every recipient loop; the W-3 and 1096 loops reset it to zero because
        ' an earlier loop may have left it at the list count.
        i = 0
        ' The layout checks run in order, so the last checked one wins; if none is checked an
        ' empty format goes to PrintForm2Up.
        If optW2.Checked Then
            If opt2Up.Checked Then
                sFormat = "2UP"
            End If
            If opt3Up.Checked Then
                sFormat = "3UP"
            End If
            If opt4Horiz.Checked Then
                sFormat = "4UP-HOR"
            End If
            If opt4Vert.Checked Then
                sFormat = "4UP-VERT"
            End If
            PrintForm2Up("View", sFormat)
        End If

        ' Each list entry is split and prepared before the single PrintW2C call, so all listed
        ' recipients are prepared first. For example, an entry ending in "001" gives transaction
        ' "001", and its first nine characters, trimmed, give the recipient id. An empty list
        ' skips the loop because i starts equal to the count.
        If optW2C.Checked Then
            ' The static error flag is cleared before preparing, so a failure left from an earlier
            ' run does not carry over.
            PrintTaxW2.BPrintError = False
            Do While i <> lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString, 3))
                _vmw2C.PrepareW2C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                i = i + 1
            Loop
            ' Only one copy letter is passed: later checks overwrite earlier ones, so with A and 2
            ' both checked the value is "2", and with none checked it is empty.
            If chkA.CheckState = CheckState.Checked Then
                sCopyFormat = "A"
            End If
            If chkB.CheckState = CheckState.Checked Then
                sCopyFormat = "B"
            End If
            If chkC.CheckState = CheckState.Checked Then
                sCopyFormat = "C"
            End If
            If chkD.CheckState = CheckState.Checked Then
                sCopyFormat = "D"
            End If
            If chk1.CheckState = CheckState.Checked Then
                sCopyFormat = "1"
            End If
            If chk2.CheckState = CheckState.Checked Then
                sCopyFormat = "2"
            End If
            _vmw2C.PrintW2C("View", sCopyFormat, txtTwipUpDown1.Text, txtTwipLeftRight.Text)
        End If
        If optW3C.Checked Then
            PrintTaxW3C.BPrintError = False
            ' Preparation needs a year, but PrintW3C below runs even when cboYear is blank, using
            ' whatever the view model already holds.
            If cboYear.Text <> "" Then
                If cboState3C.Text.ToString <> "X" Then
                    MsgBox("you are viewing/printing " & cboState3C.Text.ToString & " state of W-3C.", MsgBoxStyle.OkOnly, "W-3C")
                End If
                Dim stateCodeC As String = ""
                Dim stateIdC As String = ""
                Dim stateCode As String = ""
                Dim stateId As String = ""
                ' The state lookup runs only for text longer than one character, so a blank or
                ' one-letter selection such as "X" leaves all four codes empty for the prepare
                ' call. Rows are matched by Id against SelectedValue; if several rows match, the
                ' last one supplies the values.
                If Len(cboState3C.Text) > 1 Then
                    For Each res As DataRow In PrintTaxW3C.DtTaxStates.Rows
                        If res("Id") = cboState3C.SelectedValue Then
                            stateCodeC = res("StateCodeCorrect").ToString
                            stateIdC = res("StateIdCorrect").ToString
                            stateCode = res("StateCode").ToString
                            stateId = res("StateId").ToString
                        End If
                    Next
                End If
                _vmw3C.PrepareW3CByFilerByState(txtCompID.Text, stateCodeC, stateIdC, stateCode, stateId, cboYear.Text)
            End If
            _vmw3C.PrintW3C("View", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, optID)

            ' After the preview, copy A and the preprinted option are left selected; the 1094-B
            ' and 1094-C branches below require exactly these two settings.
            chkA.CheckState = CheckState.Checked
            optPreprinted.Checked = True
        End If
        If optW3.Checked Then
            PrintTaxW3.BPrintError = False
            ' Without list mode, or with an empty list, the W-3 is prepared for the whole payer
            ' and the prompt below is skipped.
            If _bList2 = False OrElse (_bList2 = True AndAlso lstSSN.Items.Count < 1) Then
                _vmw3.PrepareW3ByFilerByState(txtCompID.Text, cboState.Text, txtStateId.Text)
            End If
            If _bList2 = True And lstSSN.Items.Count > 0 Then
                ' MsgBox with YesNoCancel returns one of three results, and each is handled below.
                bResponse = MsgBox("Would you like to preview W-3 form for " & lstSSN.Items.Count & " recipient(s) only?" & vbCrLf & "Click YES to preview W-3 form for those recipients." & vbCrLf & "Click NO to preview W-3 form for the payer." & vbCrLf & "Click CANCEL to terminate this process.", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, "Print Tax Form")
                If bResponse = MsgBoxResult.Yes Then
                    ' Yes path: all W-2s are reverted to unfinished and the listed ones are
                    ' converted back, so the W-3 prepared next matches the prompt's "recipients
                    ' only" choice. ConvertAllW2ToFinished must follow preparation; without it the
                    ' unlisted W-2s would stay unfinished.
                    _vmw3.RevertW2ToUnFinished()
                    i = 0
                    Do While i <> lstSSN.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString, 3))
                        _vmw3.ConvertListOfFinishedW2(txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop
                    _vmw3.PrepareW3ByFilerByState(txtCompID.Text, cboState.Text, txtStateId.Text)
                    _vmw3.ConvertAllW2ToFinished()
                Else
                    ' No clears the list and prepares for the whole payer; Cancel clears it and
                    ' leaves without printing anything for W-3 or any later form.
                    If bResponse = MsgBoxResult.No Then
                        lstSSN.Items.Clear()
                        _vmw3.PrepareW3ByFilerByState(txtCompID.Text, cboState.Text, txtStateId.Text)
                    ElseIf bResponse = MsgBoxResult.Cancel Then
                        lstSSN.Items.Clear()
                        Exit Sub
                    End If
                End If
            End If
            ' Reached after a whole-payer or Yes/No preparation; only Cancel avoids this print.
            _vmw3.PrintW3("View", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, optID)

            chkA.CheckState = CheckState.Checked
            optPreprinted.Checked = True
        End If
        If opt1094B.Checked Then
            PrintTax1094B.BPrintError = False
            ' The 1094-B preview requires the preprinted option, copy A and at least one listed
            ' policy holder; each failure shows a message and ends the handler, so later form
            ' blocks do not run.
            If optPreprinted.Checked = False Or chkA.CheckState = CheckState.Unchecked Then
                MsgBox("Please select Printing and Copy options to view 1094-B.", MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            ElseIf lstSSN.Items.Count = 0 Then
                MsgBox("Please select policy holder(s) to view their 1094-B.", MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            End If
            If chkCorrected.CheckState = CheckState.Unchecked Then
                If lstSSN.Items.Count > 0 Then
                    'prepare 1094B and print
                    bResponse = MsgBox("Would you like to preview 1094-B form for " & lstSSN.Items.Count & " policy holder(s) only?" & vbCrLf & "Click YES to preview 1094-B form for those policy holders." & vbCrLf & "Click NO to terminate this process.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Print Tax Form")
                    If bResponse = MsgBoxResult.Yes Then
                        ' Only the number of listed holders is passed, not their ids.
                        _vm1094B.Prepare1094B(txtCompID.Text, lstSSN.Items.Count)
                        _vm1094B.Print1094B("View", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, optID)
                    ElseIf bResponse = MsgBoxResult.No Then
                        lstSSN.Items.Clear()
                        Exit Sub
                    End If
                End If
            Else
                If chkCorrected.CheckState = CheckState.Checked And lstSSN.Items.Count > 0 Then
                    ' The correction path shows a notice instead of a Yes/No prompt, then prepares
                    ' and prints the same way as the uncorrected path.
                    MsgBox("You are about to preview 1094-B tax form correction.", MsgBoxStyle.Information, "Print Tax Form")
                    If optPreprinted.Checked Then
                        _vm1094B.Prepare1094B(txtCompID.Text, lstSSN.Items.Count)
                        _vm1094B.Print1094B("View", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, optID)
                    End If
                ElseIf chkCorrected.CheckState = CheckState.Checked And lstSSN.Items.Count = 0 Then
                    MsgBox("Please select policy holder(s) to preview their 1094-B correction.", MsgBoxStyle.Information, "Print Tax Form")
                End If
            End If
        End If
        If opt1094C.Checked Then
            PrintTax1094C.BPrintError = False
            ' Uses the same guards as 1094-B: the preprinted option, copy A and a non-empty list,
            ' with an early exit on failure.
            If optPreprinted.Checked = False Or chkA.CheckState = CheckState.Unchecked Then
                MsgBox("Please select Printing and Copy options to view 1094-C.", MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            ElseIf lstSSN.Items.Count = 0 Then
                MsgBox("Please select employee(s) to view their 1094-C.", MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            End If
            ' Later page options overwrite earlier ones; with none checked an empty page format is
            ' passed to Print1094C.
            If optPage1.Checked Then
                s1094Format = "Page 1"
            End If
            If optPage2.Checked Then
                s1094Format = "Page 2"
            End If
            If optPage3.Checked Then
                s1094Format = "Page 3"
            End If
            If chkCorrected.CheckState = CheckState.Unchecked Then
                If lstSSN.Items.Count > 0 Then
                    bResponse = MsgBox("Would you like to preview 1094-C form for " & lstSSN.Items.Count & " employee(s) only?" & vbCrLf & "Click YES to preview 1094-C form for those employees." & vbCrLf & "Click NO to terminate this process.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Print Tax Form")
                    If bResponse = MsgBoxResult.Yes Then
                        _vm1094C.Prepare1094C(txtCompID.Text, lstSSN.Items.Count)
                        _vm1094C.Print1094C("View", txtTwipUpDown1.Text, txtTwipLeftRight.Text, optID, s1094Format)
                    ElseIf bResponse = MsgBoxResult.No Then
                        lstSSN.Items.Clear()
                        Exit Sub
                    End If
                End If
            Else
                If chkCorrected.CheckState = CheckState.Checked And lstSSN.Items.Count > 0 Then
                    MsgBox("You are about to preview 1094-C tax form correction.", MsgBoxStyle.Information, "Print Tax Form")
                    _vm1094C.Prepare1094C(txtCompID.Text, lstSSN.Items.Count)
                    _vm1094C.Print1094C("View", txtTwipUpDown1.Text, txtTwipLeftRight.Text, optID, s1094Format)
                ElseIf chkCorrected.CheckState = CheckState.Checked And lstSSN.Items.Count = 0 Then
                    MsgBox("Please select employee(s) to preview their 1094-C correction.", MsgBoxStyle.Information, "Print Tax Form")
                End If
            End If
        End If
        ' 1095-B and 1095-C both go through PrintAca; since each has its own If, PrintAca would
        ' run once per checked option.
        If opt1095B.Checked Then
            PrintAca("View")
        End If
        If opt1095C.Checked Then
            PrintAca("View")
        End If
        ' Each information-return option picks a 2-up or 3-up layout and runs only while the 1096
        ' checkbox is unchecked; when it is checked, the 1096 summary block below runs instead.
        If optW2G.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm2Up("View", "")
        If opt99A.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt99B.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm2Up("View", "")
        If opt99C.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt99CAP.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt99DIV.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm2Up("View", "")
        If opt99G.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt99INT.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm2Up("View", "")
        If opt99LTC.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt99MISC.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm2Up("View", "")
        If opt99MSA.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt99OID.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm2Up("View", "")
        If opt99PATR.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt99Q.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt99R.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm2Up("View", "")
        If opt99S.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt98.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm2Up("View", "")
        If opt98E.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt98T.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt3921.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt3922.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt5498.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm2Up("View", "")
        If opt5498ESA.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt5498MSA.Checked And opt1096.CheckState = CheckState.Unchecked Then PrintForm3Up("View")
        If opt1096.CheckState = CheckState.Checked Then
            PrintTax1096.BPrintError = False
            ' Set to 1 only for a correction with listed payees; it is passed to every
            ' Prepare1096ByMethod call below, and otherwise stays 0.
            Dim displayCorrectingTaxMessage As Integer = 0
            If chkCorrected.CheckState = CheckState.Checked AndAlso lstSSN.Items.Count > 0 Then
                displayCorrectingTaxMessage = 1
                MsgBox("You are about to preview 1096 tax form correction.", MsgBoxStyle.Information, "Print Tax Form")
            ElseIf chkCorrected.CheckState = CheckState.Checked AndAlso lstSSN.Items.Count = 0 Then
                MsgBox("Please select payee(s) to preview their 1096 correction.", MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            End If
            ' In this case the list is either empty or not in list mode, so clearing it drops only
            ' entries that were not used as a payee selection, and the 1096 is prepared across the
            ' whole filing table.
            If _bList2 = False OrElse (_bList2 = True AndAlso lstSSN.Items.Count < 1) Then
                lstSSN.Items.Clear()
                _vm1096.Prepare1096ByMethod(txtCompID.Text, _taxFormTable, GetFillingMethod(), displayCorrectingTaxMessage)
            End If
            If _bList2 = True AndAlso lstSSN.Items.Count > 0 Then
                bResponse = MsgBox("Would you like to preview 1096 form for " & lstSSN.Items.Count & " payee(s) only?" & vbCrLf & "Click YES to preview 1096 form for those payees." & vbCrLf & "Click NO to preview 1096 form for the payer." & vbCrLf & "Click CANCEL to terminate this process.", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, "Print Tax Form")
                If bResponse = MsgBoxResult.Yes Then
                    ' Same ordering as the W-3 path, applied to _taxFormTable: revert all forms,
                    ' mark only the listed payees' forms, prepare, then restore every form to
                    ' finished. Skipping ConvertAllToFinished would leave unlisted forms
                    ' unfinished.
                    _vm1096.RevertTaxFormToUnFinished(_taxFormTable)
                    i = 0
                    Do While i <> lstSSN.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString, 3))
                        _vm1096.ConvertListOfFinishedTaxForm(_taxFormTable, txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop
                    _vm1096.Prepare1096ByMethod(txtCompID.Text, _taxFormTable, GetFillingMethod(), displayCorrectingTaxMessage)
                    _vm1096.ConvertAllToFinished(_taxFormTable)
                Else
                    ' No falls back to the whole-payer 1096 after clearing the list; Cancel clears
                    ' it and exits before Print1096.
                    If bResponse = MsgBoxResult.No Then
                        lstSSN.Items.Clear()
                        _vm1096.Prepare1096ByMethod(txtCompID.Text, _taxFormTable, GetFillingMethod(), displayCorrectingTaxMessage)
                    ElseIf bResponse = MsgBoxResult.Cancel Then
                        lstSSN.Items.Clear()
                        Exit Sub
                    End If
                End If
            End If
            ' Prints the 1096 with fixed copy "A" and the twip offsets from the two text boxes,
            ' after whichever preparation ran above.
            _vm1096.Print1096("View", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, optID)
        End If
    End Sub
End Class
