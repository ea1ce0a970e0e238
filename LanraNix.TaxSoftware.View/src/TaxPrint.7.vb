' Prints a run of forms for every entry in lstSSN, choosing the form kind from option buttons and
' the copies from check boxes. PrintForm2Up splits each lstSSN entry into txtRecipId and txtTrans,
' passes them with txtCompID to one view-model object's prepare call, then asks that object to
' print one copy. Prepare always comes before that object's PrintOnSecondForm, PrintLast4Ssn,
' totals and print calls, and each copy is prepared again from scratch. When output is not "View",
' each branch then marks every entry as printed. The text boxes serve as scratch state, so after
' the call they hold the last entry's values.
Imports System.Drawing.Printing
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities


''' <summary>
''' TaxPrint function part 11 
''' </summary>
Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

#Region "Variable Declaration: TaxPrint Function"

#Region "Variables for info of print forms and preview"

#End Region

#End Region

#Region "Helper Functions: TaxPrint Form"

#Region "Print 2Up"
    ''' <summary>
    ''' Print 2up forms
    ''' </summary>
    Private Sub PrintForm2Up(ByRef output As String, Optional ByRef format As String = "")
        ' Paper style passed as the last argument to every print call in the method. It stays
        ' empty when neither optPreprinted nor optLaser is checked.
        Dim format2 As String = String.Empty

        ' optPreprinted is tested first, so if both options were checked, "PrePrinted" would win
        ' over "Laser Generated".
        If optPreprinted.Checked = True Then
            format2 = "PrePrinted"
        ElseIf optLaser.Checked = True Then
            format2 = "Laser Generated"
        End If

        ' Every form branch below is a separate If, so each one whose test passes runs, in source
        ' order. Unlike the branches after it, this W2 branch does not test opt1096.
        If optW2.Checked = True Then
            ' Reset to False before any W2 printing, so the flag can only reflect this run.
            PrintTaxW2.BPrintError = False
            ' In the 2-up path, each checked copy box (A, B, C, D, 1, 2) gets its own full
            ' prepare-and-print pass. Only copy C adds PrintLast4Ssn, and only copy D adds totals.
            If opt2Up.Checked = True Then
                ' A snapshot of the recipient count. It sets how many entries are copied into
                ' lstTemp and gates the whole copy; with zero entries nothing is prepared or
                ' printed for copy A.
                Dim recipientCount As Integer = lstSSN.Items.Count
                Dim i As Integer
                Dim forms As String
                Dim filter As Integer
                ' The guard wraps the copy, the prepare loop and PrintW2 together. An empty lstSSN
                ' therefore skips PrintW2 for this copy, unlike the 1099 branches further down.
                If recipientCount > 0 Then
                    ' The forms code "A" becomes the third argument of PrintW2 and picks the copy
                    ' to print.
                    If chkA.CheckState = CheckState.Checked Then
                        forms = "A"
                        ' format is ByRef, so the caller sees "2UP" after any 2-up copy prints. It
                        ' is also the first argument PrintW2 receives.
                        format = "2UP"
                        ' lstTemp is emptied and refilled from lstSSN so that the prepare loop
                        ' below walks exactly the current entries. Leftovers from an earlier copy
                        ' or branch are discarded.
                        lstTemp.Items.Clear()
                        i = 0
                        ' The loop stops when i reaches recipientCount. For three entries, i takes
                        ' the values 0, 1 and 2, so three items are added.
                        Do Until i = recipientCount
                            lstTemp.Items.Add(lstSSN.Items(i).ToString)
                            i += 1
                        Loop
                        filter = 0
                        ' The loop bound is read from lstTemp.Items.Count on every pass, which
                        ' equals recipientCount right after the refill.
                        Do Until filter = lstTemp.Items.Count
                            ' The entry text is split in two: StringUtil.GetLeft with width 9
                            ' feeds txtRecipId, and GetRight with width 3 feeds txtTrans, each
                            ' trimmed. Both boxes are overwritten on each pass, so only the last
                            ' entry's values remain afterwards.
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                            ' PrepareW2 is called once per entry, before PrintW2. With three
                            ' entries and copies A and C checked, it runs six times in total.
                            _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        ' PrintOnSecondForm is called after all entries are prepared and before
                        ' PrintW2, and it takes only the company id.
                        If chkSecondForm.Checked = True Then
                            _vmw2.PrintOnSecondForm(txtCompID.Text)
                        End If
                        ' The three twip text boxes are passed through as raw text, with format2
                        ' last. Nothing here checks that they are numbers.
                        _vmw2.PrintW2(format, output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
                    End If
                End If
                ' The count is read again before each copy, so every copy works from the current
                ' size of lstSSN.
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    ' Copy B follows the same sequence as copy A, with forms set to "B" and no
                    ' extra step.
                    If chkB.CheckState = CheckState.Checked Then
                        forms = "B"
                        format = "2UP"
                        lstTemp.Items.Clear()
                        i = 0
                        Do Until i = recipientCount
                            lstTemp.Items.Add(lstSSN.Items(i).ToString)
                            i += 1
                        Loop
                        filter = 0
                        Do Until filter = lstTemp.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                            _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        If chkSecondForm.Checked = True Then
                            _vmw2.PrintOnSecondForm(txtCompID.Text)
                        End If
                        ' Each checked copy ends with its own PrintW2 call, so checking A and B
                        ' produces two separate print calls.
                        _vmw2.PrintW2(format, output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
                    End If
                End If
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    ' Copy C is the only W2 2-up copy that can add PrintLast4Ssn.
                    If chkC.CheckState = CheckState.Checked Then
                        forms = "C"
                        format = "2UP"
                        lstTemp.Items.Clear()
                        i = 0
                        Do Until i = recipientCount
                            lstTemp.Items.Add(lstSSN.Items(i).ToString)
                            i += 1
                        Loop
                        filter = 0
                        Do Until filter = lstTemp.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                            _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        ' When optYes is checked, PrintLast4Ssn runs after preparation and before
                        ' PrintOnSecondForm. In the 1099 branches, the same call comes after
                        ' PrintOnSecondForm instead.
                        If optYes.Checked = True Then
                            _vmw2.PrintLast4Ssn()
                        End If
                        If chkSecondForm.Checked = True Then
                            _vmw2.PrintOnSecondForm(txtCompID.Text)
                        End If
                        _vmw2.PrintW2(format, output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
                    End If
                End If
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    ' Copy D is the only W2 copy that can print a totals record, and only when
                    ' chkTotal is checked.
                    If chkD.CheckState = CheckState.Checked Then
                        forms = "D"
                        format = "2UP"
                        lstTemp.Items.Clear()
                        i = 0
                        Do Until i = recipientCount
                            lstTemp.Items.Add(lstSSN.Items(i).ToString)
                            i += 1
                        Loop
                        filter = 0
                        Do Until filter = lstTemp.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                            _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        If chkSecondForm.Checked = True Then
                            _vmw2.PrintOnSecondForm(txtCompID.Text)
                        End If
                        ' The totals step runs after PrintOnSecondForm and before PrintW2 for copy
                        ' D.
                        If chkTotal.Checked = True Then
                            ' At this point txtTrans holds the trailing field of the last entry
                            ' prepared. Totals therefore run only when that last entry's trans
                            ' value equals ValueOfTransIdForTotals.
                            If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                                filter = 0
                                ' The combine loop reads lstSSN directly rather than lstTemp, and
                                ' it overwrites txtRecipId and txtTrans again for each entry.
                                Do Until filter = lstSSN.Items.Count
                                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(filter).ToString, 9))
                                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(filter).ToString, 3))
                                    ' CombinedW2 is called once per entry. Four entries give four
                                    ' calls before the single PrintTotal.
                                    _vmw2.CombinedW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                                    filter += 1
                                Loop
                                ' After the loop, txtTrans again holds the last entry's trans
                                ' value, which the test above matched. PrintTotal therefore
                                ' receives the ValueOfTransIdForTotals value.
                                _vmw2.PrintTotal(txtCompID.Text, txtTrans.Text)
                            End If
                        End If
                        ' PrintW2 runs whether or not totals ran, so copy D always prints once
                        ' when checked and the list is not empty.
                        _vmw2.PrintW2(format, output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
                    End If
                End If
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    ' Copy 1 repeats the basic prepare, second-form and print sequence with forms
                    ' "1".
                    If chk1.CheckState = CheckState.Checked Then
                        forms = "1"
                        format = "2UP"
                        lstTemp.Items.Clear()
                        i = 0
                        Do Until i = recipientCount
                            lstTemp.Items.Add(lstSSN.Items(i).ToString)
                            i += 1
                        Loop
                        filter = 0
                        Do Until filter = lstTemp.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                            _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        If chkSecondForm.Checked = True Then
                            _vmw2.PrintOnSecondForm(txtCompID.Text)
                        End If
                        _vmw2.PrintW2(format, output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
                    End If
                End If
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    ' Copy 2 is the last 2-up copy and uses the same sequence with forms "2".
                    If chk2.CheckState = CheckState.Checked Then
                        forms = "2"
                        format = "2UP"
                        lstTemp.Items.Clear()
                        i = 0
                        Do Until i = recipientCount
                            lstTemp.Items.Add(lstSSN.Items(i).ToString)
                            i += 1
                        Loop
                        filter = 0
                        Do Until filter = lstTemp.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                            _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        If chkSecondForm.Checked = True Then
                            _vmw2.PrintOnSecondForm(txtCompID.Text)
                        End If
                        _vmw2.PrintW2(format, output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
                    End If
                End If
            End If
            ' The multi-up path is used when opt2Up is not checked. It prepares all entries once
            ' and issues a single PrintW2 call instead of one per copy box, and the copy check
            ' boxes are ignored here.
            If opt2Up.Checked = False Then
                Dim form2 As String = ""
                Dim k As Integer
                k = 0
                ' k runs from 0 to the list count minus one. An empty list skips the loop, but
                ' PrintW2 below is still called.
                Do Until k = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                    _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                    k += 1
                Loop
                ' The layout checks run in order, so if more than one option were checked, the
                ' later one would overwrite form2 and format. If none is checked, form2 stays ""
                ' and format keeps the value the caller passed in.
                If opt3Up.Checked = True Then
                    form2 = "3UP"
                    format = "3UP"
                End If
                If opt4Horiz.Checked = True Then
                    form2 = "4UP-HOR"
                    format = "4UP"
                End If
                If opt4Vert.Checked = True Then
                    form2 = "4UP-VERT"
                    format = "4UP"
                End If
                ' form2 takes the place of the copy code, so PrintW2 receives "3UP", "4UP-HOR" or
                ' "4UP-VERT" as its third argument.
                _vmw2.PrintW2(format, output, form2, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Any output value other than exactly "View" counts as a real print, so every lstSSN
            ' entry is marked. The comparison is case-sensitive under the default Option Compare
            ' Binary.
            If output <> "View" Then
                Dim i As Integer
                i = 0
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    ' SetPrintedW2 receives only the recipient id and trans value, not the company
                    ' id. Marking happens once per entry, after all copies, whatever boxes were
                    ' checked.
                    _vmw2.SetPrintedW2(txtRecipId.Text, txtTrans.Text)
                    i += 1
                Loop
            End If
        End If
        ' The 1099B branch runs only when opt1096 is unchecked. VB's And evaluates both sides,
        ' which is harmless here because both are plain property reads.
        If opt99B.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
            ' The flag is reset before the 1099B copies print.
            PrintTax1099B.BPrintError = False
            ' In the 1099 branches, the recipient guard covers only the copy and prepare loops.
            ' PrintOnSecondForm and Print1099B still run when lstSSN is empty.
            If chkA.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "A"
                recipientCount = lstSSN.Items.Count
                ' With zero entries, lstTemp is not cleared, but the prepare loop is also skipped,
                ' so the old items are never read.
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        ' Prepare1099B takes the same company, recipient and trans triple as
                        ' PrepareW2 and is called once per entry for this copy.
                        _vm1099B.Prepare1099B(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                ' The second-form call comes after the prepare loop, matching the W2 order.
                If chkSecondForm.Checked = True Then
                    _vm1099B.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Print1099B takes no format argument, so these branches never change the caller's
                ' format value.
                _vm1099B.Print1099B(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Copy B is where the 1099B branch offers PrintLast4Ssn.
            If chkB.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "B"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099B.Prepare1099B(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099B.PrintOnSecondForm(txtCompID.Text)
                End If
                ' PrintLast4Ssn runs after PrintOnSecondForm here. It is the last call before
                ' Print1099B.
                If optYes.Checked = True Then _vm1099B.PrintLast4Ssn()
                _vm1099B.Print1099B(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Copy C carries the totals step in this branch, where the W2 branch puts it on copy
            ' D.
            If chkC.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "C"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099B.Prepare1099B(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099B.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Totals run between the second-form call and Print1099B.
                If chkTotal.Checked = True Then
                    ' txtTrans holds the last prepared entry's trans value. With an empty list it
                    ' still holds whatever an earlier step left there.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        filter = 0
                        Do Until filter = lstSSN.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(filter).ToString, 3))
                            _vm1099B.Combined1099B(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        ' PrintTotal receives the company id and the last entry's trans value,
                        ' which matched the totals value in the test above.
                        _vm1099B.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                _vm1099B.Print1099B(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If

            ' Copy 1 has neither the last-four nor the totals step.
            If chk1.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "1"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099B.Prepare1099B(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099B.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm1099B.Print1099B(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Copy 2 is the last 1099B copy and uses the plain sequence.
            If chk2.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "2"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099B.Prepare1099B(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099B.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm1099B.Print1099B(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Marking printed happens once after all 1099B copies, using SetPrinted99B for each
            ' entry.
            If output <> "View" Then
                Dim i As Integer
                i = 0
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099B.SetPrinted99B(txtRecipId.Text, txtTrans.Text)
                    i += 1
                Loop
            End If
        End If
        ' The 1099DIV branch follows the 1099B layout: copies A, B, C, 1 and 2, last four on B,
        ' totals on C.
        If opt99DIV.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
            ' The flag is reset before any DIV copy prints.
            PrintTax1099Div.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "A"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Div.Prepare1099Div(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Div.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm1099Div.Print1099Div(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Copy B is prepared fresh even if copy A already prepared the same entries.
            If chkB.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "B"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Div.Prepare1099Div(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Div.PrintOnSecondForm(txtCompID.Text)
                End If
                ' The last-four call sits between PrintOnSecondForm and Print1099Div.
                If optYes.Checked = True Then _vm1099Div.PrintLast4Ssn()
                _vm1099Div.Print1099Div(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkC.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "C"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Div.Prepare1099Div(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Div.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Combined1099Div runs for every lstSSN entry, followed by one PrintTotal, only
                ' when the last prepared trans value matches.
                If chkTotal.Checked = True Then
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        filter = 0
                        Do Until filter = lstSSN.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(filter).ToString, 3))
                            _vm1099Div.Combined1099Div(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        _vm1099Div.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                _vm1099Div.Print1099Div(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Every DIV entry is marked through SetPrinted99Div unless output is "View".
            If output <> "View" Then
                Dim i As Integer
                i = 0
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099Div.SetPrinted99Div(txtRecipId.Text, txtTrans.Text)
                    i += 1
                Loop
            End If
        End If
        ' The 1099INT branch has the same copy set and call order as DIV: A, B, C, 1 and 2.
        If opt99INT.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
            ' The flag is reset before the INT copies print.
            PrintTax1099Int.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "A"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Int.Prepare1099Int(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Int.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm1099Int.Print1099Int(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkB.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "B"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Int.Prepare1099Int(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Int.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Only copy B in this branch calls PrintLast4Ssn.
                If optYes.Checked = True Then _vm1099Int.PrintLast4Ssn()
                _vm1099Int.Print1099Int(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkC.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "C"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Int.Prepare1099Int(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Int.PrintOnSecondForm(txtCompID.Text)
                End If
                ' The totals step on copy C uses the same last-entry trans test as the other
                ' branches.
                If chkTotal.Checked = True Then
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        filter = 0
                        Do Until filter = lstSSN.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(filter).ToString, 3))
                            _vm1099Int.Combined1099Int(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        _vm1099Int.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                _vm1099Int.Print1099Int(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Copy 1 prepares all entries again before Print1099Int.
            If chk1.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "1"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Int.Prepare1099Int(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Int.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm1099Int.Print1099Int(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chk2.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "2"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Int.Prepare1099Int(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Int.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm1099Int.Print1099Int(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Marking uses SetPrinted99Int after every INT copy has printed.
            If output <> "View" Then
                Dim i As Integer
                i = 0
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099Int.SetPrinted99Int(txtRecipId.Text, txtTrans.Text)
                    i += 1
                Loop
            End If
        End If
        ' The 1099MISC branch adds an extra copy, B2, after copies A, B, C, 1 and 2.
        If opt99MISC.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
            ' The flag is reset before the MISC copies print.
            PrintTax1099Misc.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "A"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Misc.Prepare1099Misc(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Misc.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm1099Misc.Print1099Misc(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkB.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "B"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Misc.Prepare1099Misc(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Misc.PrintOnSecondForm(txtCompID.Text)
                End If
                ' The last-four call runs for copy B only after the second-form call.
                If optYes.Checked = True Then _vm1099Misc.PrintLast4Ssn()

                _vm1099Misc.Print1099Misc(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkC.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "C"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Misc.Prepare1099Misc(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Misc.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Combined1099Misc and PrintTotal run only for copy C, and only when the test
                ' passes.
                If chkTotal.Checked = True Then
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        filter = 0
                        Do Until filter = lstSSN.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(filter).ToString, 3))
                            _vm1099Misc.Combined1099Misc(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        _vm1099Misc.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                _vm1099Misc.Print1099Misc(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Copy 1 prints with no extra step.
            If chk1.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "1"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Misc.Prepare1099Misc(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Misc.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm1099Misc.Print1099Misc(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chk2.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "2"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099Misc.Prepare1099Misc(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099Misc.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm1099Misc.Print1099Misc(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Copy B2 is considered only while chkB2 is visible, so a checked but hidden box
            ' prints nothing.
            If chkB2.Visible = True Then
                If chkB2.CheckState = CheckState.Checked Then
                    Dim forms As String
                    Dim filter As Integer
                    forms = "B2"
                    filter = 0
                    ' B2 prepares straight from lstSSN without lstTemp or a count guard. An empty
                    ' list skips the loop but still prints.
                    Do Until filter = lstSSN.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(filter).ToString, 3))
                        _vm1099Misc.Prepare1099Misc(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                    ' B2 calls PrintLast4Ssn when optYes is checked but never PrintOnSecondForm.
                    If optYes.Checked = True Then _vm1099Misc.PrintLast4Ssn()
                    _vm1099Misc.Print1099Misc(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
                End If
            End If
            ' All MISC entries are marked via SetPrinted99Misc, including when only B2 printed.
            If output <> "View" Then
                Dim i As Integer
                i = 0
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099Misc.SetPrinted99Misc(txtRecipId.Text, txtTrans.Text)
                    i += 1
                Loop
            End If
        End If
        ' The 1099OID branch offers only copies A, B and C, with no 1 or 2.
        If opt99OID.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
            ' The flag is reset before the OID copies print.
            PrintTax1099Oid.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "A"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099OId.Prepare1099Oid(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099OId.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm1099OId.Print1099Oid(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkB.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "B"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099OId.Prepare1099Oid(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099OId.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Last four is offered on copy B, as in the other 1099 branches.
                If optYes.Checked = True Then _vm1099OId.PrintLast4Ssn()
                _vm1099OId.Print1099Oid(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkC.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "C"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099OId.Prepare1099Oid(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099OId.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Totals on copy C go through Combined1099Oid, then PrintTotal.
                If chkTotal.Checked = True Then
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        filter = 0
                        Do Until filter = lstSSN.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(filter).ToString, 3))
                            _vm1099OId.Combined1099Oid(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        _vm1099OId.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                _vm1099OId.Print1099Oid(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Every OID entry is marked via SetPrinted99Oid unless the output is "View".
            If output <> "View" Then
                Dim i As Integer
                i = 0
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099OId.SetPrinted99Oid(txtRecipId.Text, txtTrans.Text)
                    i += 1
                Loop
            End If
        End If
        ' The 1099R branch uses copies A to D. Last four is offered on both B and C, and totals on
        ' D.
        If opt99R.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
            ' The flag is reset before the 1099R copies print.
            PrintTax1099R.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "A"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099R.Prepare1099R(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099R.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm1099R.Print1099R(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkB.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "B"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099R.Prepare1099R(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099R.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Copy B offers last four in this branch.
                If optYes.Checked = True Then _vm1099R.PrintLast4Ssn()
                _vm1099R.Print1099R(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkC.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "C"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099R.Prepare1099R(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099R.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Copy C also calls PrintLast4Ssn here, unlike the DIV, INT, MISC and OID
                ' branches.
                If optYes.Checked = True Then _vm1099R.PrintLast4Ssn()
                _vm1099R.Print1099R(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Copy D carries the totals step for 1099R.
            If chkD.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "D"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1099R.Prepare1099R(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1099R.PrintOnSecondForm(txtCompID.Text)
                End If
                ' The totals test compares the trans value left by copy D's own prepare loop.
                If chkTotal.Checked = True Then
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        filter = 0
                        Do Until filter = lstSSN.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(filter).ToString, 3))
                            _vm1099R.Combined1099R(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        _vm1099R.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                _vm1099R.Print1099R(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Marking uses SetPrinted99R for each lstSSN entry.
            If output <> "View" Then
                Dim i As Integer
                i = 0
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099R.SetPrinted99R(txtRecipId.Text, txtTrans.Text)
                    i += 1
                Loop
            End If
        End If
        ' The W2G branch has copies A, B, C, D, 1 and 2. Last four is on B and C, and totals are
        ' on D.
        If optW2G.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
            ' The flag is reset before the W2G copies print.
            PrintTaxW2G.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "A"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vmW2G.PrepareW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vmW2G.PrintOnSecondForm(txtCompID.Text)
                End If
                _vmW2G.PrintW2G(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkB.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "B"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vmW2G.PrepareW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vmW2G.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Copy B calls PrintLast4Ssn when optYes is checked.
                If optYes.Checked = True Then _vmW2G.PrintLast4Ssn()
                _vmW2G.PrintW2G(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkC.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "C"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vmW2G.PrepareW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vmW2G.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Copy C repeats the last-four call, as in the 1099R branch.
                If optYes.Checked = True Then _vmW2G.PrintLast4Ssn()
                _vmW2G.PrintW2G(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkD.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "D"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vmW2G.PrepareW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vmW2G.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Totals on copy D call CombinedW2G once per entry and PrintTotal once.
                If chkTotal.Checked = True Then
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        filter = 0
                        Do Until filter = lstSSN.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(filter).ToString, 3))
                            _vmW2G.CombinedW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        _vmW2G.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                _vmW2G.PrintW2G(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Copy 1 has the plain prepare, second-form and print sequence.
            If chk1.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "1"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vmW2G.PrepareW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vmW2G.PrintOnSecondForm(txtCompID.Text)
                End If
                _vmW2G.PrintW2G(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Copy 2 is the last W2G copy.
            If chk2.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "2"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vmW2G.PrepareW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vmW2G.PrintOnSecondForm(txtCompID.Text)
                End If
                _vmW2G.PrintW2G(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Every W2G entry is marked through SetPrintedW2G unless the output is "View".
            If output <> "View" Then
                Dim i As Integer
                i = 0
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vmW2G.SetPrintedW2G(txtRecipId.Text, txtTrans.Text)
                    i += 1
                Loop
            End If
        End If
        ' The 5498 branch offers copies A, B and C, with last four on B and totals on C.
        If opt5498.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
            ' The flag is reset before the 5498 copies print.
            PrintTax5498.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "A"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm5498.Prepare5498(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm5498.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm5498.Print5498(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkB.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "B"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm5498.Prepare5498(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm5498.PrintOnSecondForm(txtCompID.Text)
                End If
                ' The last-four call comes just before Print5498 for copy B.
                If optYes.Checked = True Then _vm5498.PrintLast4Ssn()
                _vm5498.Print5498(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkC.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "C"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm5498.Prepare5498(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm5498.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Totals use Combined5498 for each entry, then PrintTotal with the matched trans
                ' value.
                If chkTotal.Checked = True Then
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        filter = 0
                        Do Until filter = lstSSN.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(filter).ToString, 3))
                            _vm5498.Combined5498(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        _vm5498.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                _vm5498.Print5498(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Marking uses SetPrinted5498 for each entry after all 5498 copies.
            If output <> "View" Then
                Dim i As Integer
                i = 0
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm5498.SetPrinted5498(txtRecipId.Text, txtTrans.Text)
                    i += 1
                Loop
            End If
        End If
        ' The 1098 branch is the last one and mirrors 5498: copies A, B and C, last four on B,
        ' totals on C.
        If opt98.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
            ' The flag is reset before the 1098 copies print.
            PrintTax1098.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "A"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1098.Prepare1098(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1098.PrintOnSecondForm(txtCompID.Text)
                End If
                _vm1098.Print1098(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkB.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "B"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1098.Prepare1098(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1098.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Copy B calls PrintLast4Ssn when optYes is checked.
                If optYes.Checked = True Then _vm1098.PrintLast4Ssn()
                _vm1098.Print1098(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            If chkC.CheckState = CheckState.Checked Then
                Dim forms As String
                Dim filter As Integer
                Dim recipientCount As Integer
                forms = "C"
                recipientCount = lstSSN.Items.Count
                If recipientCount > 0 Then
                    lstTemp.Items.Clear()
                    filter = 0
                    Do Until filter = recipientCount
                        lstTemp.Items.Add(lstSSN.Items(filter).ToString)
                        filter += 1
                    Loop
                    filter = 0
                    Do Until filter = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(filter).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(filter).ToString, 3))
                        _vm1098.Prepare1098(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        filter += 1
                    Loop
                End If
                If chkSecondForm.Checked = True Then
                    _vm1098.PrintOnSecondForm(txtCompID.Text)
                End If
                ' Totals run Combined1098 for each entry and one PrintTotal when the last trans
                ' value matches.
                If chkTotal.Checked = True Then
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        filter = 0
                        Do Until filter = lstSSN.Items.Count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(filter).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(filter).ToString, 3))
                            _vm1098.Combined1098(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            filter += 1
                        Loop
                        _vm1098.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                _vm1098.Print1098(output, forms, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, format2)
            End If
            ' Marking uses SetPrinted1098. With three entries and output other than "View", it
            ' makes three calls regardless of how many copies printed.
            If output <> "View" Then
                Dim i As Integer
                i = 0
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1098.SetPrinted1098(txtRecipId.Text, txtTrans.Text)
                    i += 1
                Loop
            End If
        End If
    End Sub
#End Region

#End Region
End Class
