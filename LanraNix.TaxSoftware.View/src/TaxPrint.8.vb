' Prints the selected tax forms in a three-up layout by passing every entry in lstSSN through the
' view model for each chosen form type, one form type after another. A form type is handled only
' when its option is checked and opt1096 is unchecked. For each checked copy (A, B, C and, for two
' form types, D), the entries are copied into lstTemp, and each entry is split into a recipient id
' and a transaction id in the txtRecipId and txtTrans text boxes. Those values go to the form's
' Prepare method, optional extra steps run, and the form's Print method is called with the copy
' letter, the three offset texts and the printing type. The two text boxes are shared scratch
' state: later steps read whatever the previous loop left in them. After all copies of a form,
' every entry is passed to that form's SetPrinted method unless output is "View".
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities


Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

#Region " Print 3 Up Form "
    ''' <summary>
    ''' output is passed to every Print call and read again before each flag update. The test is an
    ''' exact match on the text "View", so any other value leads to the SetPrinted calls. Nothing is
    ''' returned. All effects go through the view models and the txtRecipId and txtTrans text boxes,
    ''' which still hold the last entry processed when the method ends.
    ''' </summary>
    Private Sub PrintForm3Up(ByRef output As String)

        ' j walks lstSSN while filling lstTemp, k walks lstTemp for the Prepare calls, and m walks
        ' lstSSN for the totals pass. Each is set back to 0 right before its loop, so a value left
        ' from an earlier copy or form never shifts where a loop starts.
        Dim j As Integer
        Dim k As Integer
        Dim m As Integer
        ' Each copy branch sets typeOfNote at its start, before the Print call that reads it, so
        ' it is never read without a value.
        Dim typeOfNote As String
        ' Read from lstSSN at the start of every copy, it fixes how many entries the copy loop
        ' transfers. With 3 entries, the copy loop runs for j = 0, 1 and 2 and stops when j
        ' reaches 3.
        Dim itemCount As Integer

        ' Keeps String.Empty when neither optPreprinted nor optLaser is checked, and is passed
        ' that way to every Print call.
        Dim typeOfPrinting As String = String.Empty

        ' optPreprinted is tested first, so if both controls were checked, "PrePrinted" is used.
        ' The chosen text only feeds the last argument of the Print calls. Nothing in this method,
        ' including the flag update, reads it for any other decision.
        If Me.optPreprinted.Checked Then
            typeOfPrinting = "PrePrinted"
        ElseIf Me.optLaser.Checked Then
            typeOfPrinting = "Laser Generated"
        End If

        'This code is written to make sure that the print  
        'will work for every form. 
        If opt98E.Checked And opt1096.CheckState = CheckState.Unchecked Then

            ' The 1098E block runs only when opt98E is checked and opt1096 is unchecked. If
            ' opt1096 is checked, this block and every later form block are skipped, and the
            ' method only computes typeOfPrinting. Each form block is a separate If rather than an
            ' ElseIf, so every block whose option is checked runs, in the order written. The
            ' BPrintError flag on PrintTax1098E is set to False before any copy is prepared, so a
            ' value left by an earlier run is overwritten first.
            PrintTax1098E.BPrintError = False
            ' Copy A prepares every entry and then prints with note "A". It has neither the
            ' last-four step of copy B nor the totals pass of copy C.
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                ' With an empty lstSSN, the copy and Prepare loops are both skipped, but
                ' Print1098E below still runs for this copy with whatever the view model already
                ' holds.
                If itemCount > 0 Then
                    ' Each copy appends the full list again, so lstTemp must be cleared first.
                    ' Without the Clear, copy B would also see copy A's entries, and every entry
                    ' would be prepared twice.
                    lstTemp.Items.Clear()
                    j = 0
                    ' Stores each entry's ToString text, so lstTemp holds a snapshot of lstSSN as
                    ' strings. The bound is the itemCount read above, not a live count.
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While

                    k = 0
                    ' Unlike the copy loop, this bound reads lstTemp.Items.Count on every pass;
                    ' right after the copy it equals itemCount. With 3 entries, Prepare1098E is
                    ' called three times, for k = 0, 1 and 2.
                    While (k <> lstTemp.Items.Count)
                        ' Each entry is split in two. The GetLeft part with width 9 becomes the
                        ' recipient id, and the GetRight part with width 3 becomes the transaction
                        ' id; Trim strips surrounding spaces from both. The values are written
                        ' into the text boxes rather than locals because later steps, such as the
                        ' totals check, read txtTrans.Text directly.
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' Prepare1098E receives the company id from txtCompID plus the two parts
                        ' just written, once per entry. Print1098E for this copy is called only
                        ' after every entry has gone through this call.
                        _vm1098E.Prepare1098E(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If
                ' Prints copy A with output, the note letter, the three offset texts (up/down,
                ' left/right, second form) and the printing type. The offsets are passed as raw
                ' text box text, with no parsing or range check here.
                _vm1098E.Print1098E(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ' Copy B repeats copy A's preparation and then, depending on optYes, adds the
            ' last-four step before printing.
            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                ' Same guard as copy A. An empty lstSSN goes straight to the optional last-four
                ' step and the print.
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While

                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1098E.Prepare1098E(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_E
                If optYes.Checked = True Then
                    ' PrintLast4Ssn is called only in copy B, only when optYes is checked. It
                    ' comes after the last Prepare1098E call of this copy and before Print1098E.
                    ' Copies A and C never call it.
                    _vm1098E.PrintLast4Ssn()
                End If
                ' Prints copy B with note "B", using the same offsets and printing type as copy A.
                _vm1098E.Print1098E(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)
            End If

            ' Copy C adds an optional totals pass between the Prepare loop and the print.
            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While

                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1098E.Prepare1098E(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                ' The totals pass needs chkTotal checked and then a match on the transaction id.
                If chkTotal.Checked = True Then
                    ' At this point txtTrans.Text holds what the Prepare loop left in it: the
                    ' transaction part of the last entry in lstTemp. The totals run only if that
                    ' last entry's transaction part equals _vm.ValueOfTransIdForTotals; earlier
                    ' entries play no part in this test. If lstSSN is empty, the Prepare loop did
                    ' not run, and the text box keeps whatever it held before.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        ' Walks lstSSN itself rather than lstTemp (both hold the same entries
                        ' here) and rewrites both text boxes for each entry, just as the Prepare
                        ' loop did.
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Combined1098E gets one call per entry, with the same three values
                            ' Prepare1098E received, so every entry reaches it before the total is
                            ' printed.
                            _vm1098E.Combined1098E(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' PrintTotal runs once, after all Combined1098E calls. It receives the
                        ' company id and the transaction part of the last entry, which is what
                        ' txtTrans.Text holds again when the loop ends.
                        _vm1098E.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If

                End If

                ' Copy C is printed after the optional totals, so whenever both run, PrintTotal
                ' comes before Print1098E.
                _vm1098E.Print1098E(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If
            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_E
                Dim n As Integer = 0
                ' This loop runs whenever output is anything other than "View". It does not depend
                ' on the printing type chosen above or on which copies were checked: even with
                ' chkA, chkB and chkC all unchecked, every entry is still marked. It runs once per
                ' form block, after all of that form's copies.
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    ' SetPrinted1098E takes only the recipient and transaction parts, not the
                    ' company id that the Prepare and Combined calls receive.
                    _vm1098E.SetPrinted1098E(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

        'print t
        If opt98T.Checked And opt1096.CheckState = CheckState.Unchecked Then

            ' The 1098T block follows the 1098E sequence with _vm1098T. PrintTax1098T.BPrintError
            ' is cleared, copies A, B and C run in that order (each only when its box is checked),
            ' and the flag update follows.
            PrintTax1098T.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Cleared before each copy so lstTemp never mixes in the entries left by the
                    ' previous copy, including the last copy of the 1098E block when that block
                    ' also ran.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    ' One Prepare1098T call per entry, all before Print1098T. With 4 entries, k
                    ' runs from 0 to 3 and makes four calls.
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1098T.Prepare1098T(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If
                ' Copy A of 1098T is printed even when no entry was prepared in this branch.
                _vm1098T.Print1098T(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1098T.Prepare1098T(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_T
                If optYes.Checked = True Then
                    ' Last-four step for 1098T, again limited to copy B with optYes checked,
                    ' between the Prepare1098T loop and Print1098T.
                    _vm1098T.PrintLast4Ssn()
                End If
                _vm1098T.Print1098T(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)
            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1098T.Prepare1098T(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' Tests the transaction part left by the last Prepare1098T call. If lstSSN is
                    ' empty, that loop was skipped, and txtTrans may still hold a value from an
                    ' earlier block.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Combined1098T is called for every entry in lstSSN before the single
                            ' PrintTotal call.
                            _vm1098T.Combined1098T(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        _vm1098T.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Print1098T for copy C always comes after the totals pass when that pass runs.
                _vm1098T.Print1098T(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If
            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_T
                Dim n As Integer = 0
                ' Marks every entry for 1098T unless output is "View". Each form block has its own
                ' loop like this, tied to its own view model, so an entry is marked separately for
                ' each form type processed.
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm1098T.SetPrinted1098T(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If

        End If


        'print a
        If opt99A.Checked And opt1096.CheckState = CheckState.Unchecked Then

            ' The 1099A block uses the same steps with _vm1099A. The flag cleared here belongs to
            ' PrintTax1099A.
            PrintTax1099A.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Clearing lstTemp here keeps entries from an earlier block's last copy out of
                    ' this one.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' Prepare1099A is called once per entry with the company id and the two
                        ' parts split from that entry.
                        _vm1099A.Prepare1099A(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If
                ' Copy A of 1099A is printed right after its Prepare loop, whether or not that
                ' loop ran.
                _vm1099A.Print1099A(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)
            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099A.Prepare1099A(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_A
                If optYes.Checked = True Then
                    ' For 1099A, as for the other forms, only copy B calls PrintLast4Ssn, and only
                    ' when optYes is checked.
                    _vm1099A.PrintLast4Ssn()
                End If
                _vm1099A.Print1099A(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099A.Prepare1099A(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' The totals condition depends on the last entry's transaction part as left in
                    ' txtTrans by the Prepare1099A loop.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Each entry in lstSSN goes to Combined1099A before PrintTotal is
                            ' called once.
                            _vm1099A.Combined1099A(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' Receives the company id and the last entry's transaction part.
                        _vm1099A.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Copy C of 1099A is printed after any totals.
                _vm1099A.Print1099A(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If
            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_A  
                Dim n As Integer = 0
                ' Runs after all 1099A copies whenever output is not "View", and calls
                ' SetPrinted1099A once per entry in lstSSN order.
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm1099A.SetPrinted1099A(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

        'print c
        If opt99C.Checked And opt1096.CheckState = CheckState.Unchecked Then

            ' The 1099C block uses the same steps with _vm1099C and PrintTax1099C.
            PrintTax1099C.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Without this Clear, copy A of 1099C would prepare the entries left in
                    ' lstTemp by an earlier block as well as the current ones.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' Prepare1099C runs once per entry, in list order, before Print1099C.
                        _vm1099C.Prepare1099C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While
                End If
                ' Copy A of 1099C is printed with note "A".
                _vm1099C.Print1099C(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099C.Prepare1099C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_C
                If optYes.Checked = True Then
                    ' The last-four step for 1099C sits between the Prepare1099C loop of copy B
                    ' and its Print1099C call.
                    _vm1099C.PrintLast4Ssn()
                End If
                _vm1099C.Print1099C(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099C.Prepare1099C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' Compares the transaction part of the last prepared entry with
                    ' _vm.ValueOfTransIdForTotals; when they differ, copy C prints without the
                    ' totals pass.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Every entry is passed to Combined1099C before the total.
                            _vm1099C.Combined1099C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' Called once per totals pass, with txtTrans holding the last entry's
                        ' transaction part.
                        _vm1099C.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Prints copy C of 1099C after the optional totals.
                _vm1099C.Print1099C(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If
            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_C  
                Dim n As Integer = 0
                ' The 1099C flag update covers every entry in lstSSN whenever output is not
                ' "View".
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm1099C.SetPrinted1099C(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

        ' print 1099CapFrom
        If opt99CAP.Checked And opt1096.CheckState = CheckState.Unchecked Then
            ' The 1099Cap block is entered when opt99CAP is checked and opt1096 is unchecked. It
            ' works through _vm1099Cap and clears PrintTax1099Cap.BPrintError first.
            PrintTax1099Cap.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Reset so this copy starts from the current lstSSN only.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' One Prepare1099Cap call per entry, with txtCompID, txtRecipId and
                        ' txtTrans passed as they stand after the two writes above.
                        _vm1099Cap.Prepare1099Cap(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While
                End If
                ' Copy A of 1099Cap is printed with the shared offsets and printing type.
                _vm1099Cap.Print1099Cap(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)
            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099Cap.Prepare1099Cap(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_Cap
                If optYes.Checked = True Then
                    ' Only copy B of 1099Cap calls PrintLast4Ssn, and only when optYes is checked.
                    _vm1099Cap.PrintLast4Ssn()
                End If
                _vm1099Cap.Print1099Cap(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099Cap.Prepare1099Cap(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' As in the other blocks, this test sees only the last entry's transaction
                    ' part.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Combined1099Cap gets every entry, in the same order as the Prepare
                            ' loop.
                            _vm1099Cap.Combined1099Cap(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' PrintTotal for 1099Cap runs once, before Print1099Cap for copy C.
                        _vm1099Cap.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Copy C of 1099Cap is printed last among its copies.
                _vm1099Cap.Print1099Cap(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_Cap  
                Dim n As Integer = 0
                ' Marks each entry for 1099Cap when output is not "View".
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm1099Cap.SetPrinted1099Cap(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

        'print g
        If opt99G.Checked And opt1096.CheckState = CheckState.Unchecked Then
            ' The 1099G block is driven by opt99G and works through _vm1099G.
            ' PrintTax1099G.BPrintError is cleared before its copies.
            PrintTax1099G.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' lstTemp is refilled from lstSSN for each copy, so each copy sees the same
                    ' entries in the same order.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' Prepare1099G is called once for each entry of the copy.
                        _vm1099G.Prepare1099G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If
                ' Prints copy A of 1099G.
                _vm1099G.Print1099G(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099G.Prepare1099G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_G
                If optYes.Checked Then
                    ' Tests optYes.Checked directly, which behaves the same as the "= True" form
                    ' used in the other blocks. The step applies to copy B only.
                    _vm1099G.PrintLast4Ssn()
                End If
                _vm1099G.Print1099G(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099G.Prepare1099G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' The totals run only when the last entry's transaction part matches
                    ' _vm.ValueOfTransIdForTotals.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Each entry in lstSSN is passed to Combined1099G before the total is
                            ' printed.
                            _vm1099G.Combined1099G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' The single PrintTotal call for 1099G uses the company id and the last
                        ' entry's transaction part.
                        _vm1099G.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Copy C of 1099G is printed after the optional totals.
                _vm1099G.Print1099G(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If
            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_G 
                Dim n As Integer = 0
                ' The flag update for 1099G runs whenever output is not "View", regardless of
                ' which copies were printed.
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm1099G.SetPrinted1099G(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

        'print Ltc  
        If opt99LTC.Checked And opt1096.CheckState = CheckState.Unchecked Then
            ' The 1099Ltc block handles four copies. A, B and C print without totals, and copy D
            ' carries the totals pass. It works through _vm1099Ltc and PrintTax1099Ltc.
            PrintTax1099Ltc.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Cleared for each of the four copies, so each copy sees exactly the current
                    ' lstSSN entries.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' Prepare1099Ltc is called once per entry, before Print1099Ltc for this
                        ' copy.
                        _vm1099Ltc.Prepare1099Ltc(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                ' Copy A of 1099Ltc is printed with note "A".
                _vm1099Ltc.Print1099Ltc(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)


            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099Ltc.Prepare1099Ltc(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_Ltc
                If optYes.Checked = True Then
                    ' Copy B of 1099Ltc is the only one of its four copies that calls
                    ' PrintLast4Ssn.
                    _vm1099Ltc.PrintLast4Ssn()
                End If
                _vm1099Ltc.Print1099Ltc(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099Ltc.Prepare1099Ltc(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                ' For 1099Ltc, copy C is printed right after its Prepare loop, with no totals
                ' check, because the totals belong to copy D here.
                _vm1099Ltc.Print1099Ltc(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ' Copy D is used only by the 1099Ltc and 3921 blocks. It prints with note "D" after
            ' the same Prepare loop as the other copies.
            If chkD.CheckState = CheckState.Checked Then
                'print d
                typeOfNote = "D"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' Prepares every entry again for copy D. With 3 entries and all four
                        ' copies checked, Prepare1099Ltc is called 12 times in total.
                        _vm1099Ltc.Prepare1099Ltc(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' For 1099Ltc, the totals condition is checked after copy D's Prepare loop and
                    ' uses the last entry's transaction part from that loop.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Combined1099Ltc is called once per entry before PrintTotal.
                            _vm1099Ltc.Combined1099Ltc(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' PrintTotal for 1099Ltc runs once, before copy D is printed.
                        _vm1099Ltc.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Copy D of 1099Ltc is printed after its optional totals.
                _vm1099Ltc.Print1099Ltc(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_Ltc 
                Dim n As Integer = 0
                ' The flag update for 1099Ltc follows all four copies and runs whenever output is
                ' not "View".
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm1099Ltc.SetPrinted1099Ltc(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

        ' print  MSA
        If opt99MSA.Checked And opt1096.CheckState = CheckState.Unchecked Then
            ' This block is entered when opt99MSA is checked, but it works through _vm1099Sa and
            ' clears PrintTax1099Sa.BPrintError. It has copies A, B and C, with totals on copy C.
            PrintTax1099Sa.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Each copy starts from an empty lstTemp refilled from lstSSN.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' Prepare1099Sa is called once per entry.
                        _vm1099Sa.Prepare1099Sa(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If
                ' Copy A is printed through Print1099Sa.
                _vm1099Sa.Print1099Sa(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099Sa.Prepare1099Sa(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_MSA
                If optYes.Checked Then
                    ' Uses optYes.Checked directly, with the same effect as in the other blocks,
                    ' and only for copy B.
                    _vm1099Sa.PrintLast4Ssn()
                End If
                _vm1099Sa.Print1099Sa(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099Sa.Prepare1099Sa(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' The totals pass depends on the transaction part left by the last
                    ' Prepare1099Sa call.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Combined1099Sa receives every entry before the total.
                            _vm1099Sa.Combined1099Sa(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' A single PrintTotal call with the company id and the last entry's
                        ' transaction part.
                        _vm1099Sa.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Copy C is printed through Print1099Sa after the optional totals.
                _vm1099Sa.Print1099Sa(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_Sa
                Dim n As Integer = 0
                ' SetPrinted1099Sa runs for every entry whenever output is not "View".
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm1099Sa.SetPrinted1099Sa(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

        'print patr  
        If opt99PATR.Checked And opt1096.CheckState = CheckState.Unchecked Then
            ' The 1099Patr block uses _vm1099Patr and PrintTax1099Patr, with copies A, B and C and
            ' totals on copy C.
            PrintTax1099Patr.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Each copy refills lstTemp from scratch.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' One Prepare1099Patr call per entry before this copy's print.
                        _vm1099Patr.Prepare1099Patr(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If
                ' Copy A of 1099Patr is printed even if nothing was prepared.
                _vm1099Patr.Print1099Patr(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099Patr.Prepare1099Patr(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_Patr
                If optYes.Checked = True Then
                    ' The last-four step for 1099Patr runs only in copy B, when optYes is checked.
                    _vm1099Patr.PrintLast4Ssn()
                End If
                _vm1099Patr.Print1099Patr(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099Patr.Prepare1099Patr(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' Compares the last prepared entry's transaction part with
                    ' _vm.ValueOfTransIdForTotals.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Every entry goes to Combined1099Patr before PrintTotal.
                            _vm1099Patr.Combined1099Patr(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' PrintTotal is called once with the last entry's transaction part.
                        _vm1099Patr.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Copy C of 1099Patr comes after the optional totals.
                _vm1099Patr.Print1099Patr(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_Patr 
                Dim n As Integer = 0
                ' The 1099Patr flag update covers every entry whenever output is not "View".
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm1099Patr.SetPrinted1099Patr(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

        'print q  
        If opt99Q.Checked And opt1096.CheckState = CheckState.Unchecked Then
            ' The 1099Q block uses _vm1099Q and PrintTax1099Q, with the usual three copies and
            ' totals on copy C.
            PrintTax1099Q.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Cleared so only this copy's entries are prepared.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' Prepare1099Q is called once per entry, in lstSSN order.
                        _vm1099Q.Prepare1099Q(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If
                ' Prints copy A of 1099Q.
                _vm1099Q.Print1099Q(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099Q.Prepare1099Q(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_Q 
                If optYes.Checked = True Then
                    ' Copy B of 1099Q calls PrintLast4Ssn before printing when optYes is checked.
                    _vm1099Q.PrintLast4Ssn()
                End If
                _vm1099Q.Print1099Q(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099Q.Prepare1099Q(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' The totals run only when the last entry's transaction part matches.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Combined1099Q gets every entry before the total is printed.
                            _vm1099Q.Combined1099Q(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' PrintTotal for 1099Q runs once per totals pass.
                        _vm1099Q.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Copy C of 1099Q is printed after the optional totals.
                _vm1099Q.Print1099Q(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_Q
                Dim n As Integer = 0
                ' Marks every entry for 1099Q unless output is "View".
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm1099Q.SetPrinted1099Q(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

        'print s
        If opt99S.Checked And opt1096.CheckState = CheckState.Unchecked Then
            ' The 1099S block uses _vm1099S and PrintTax1099S, with copies A, B and C and totals
            ' on copy C.
            PrintTax1099S.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Refilling lstTemp for each copy keeps the prepared entries equal to the
                    ' current lstSSN.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' Prepare1099S is called once for each entry.
                        _vm1099S.Prepare1099S(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If
                ' Copy A of 1099S is printed with note "A".
                _vm1099S.Print1099S(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099S.Prepare1099S(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_S 
                If optYes.Checked = True Then
                    ' Copy B of 1099S is the only copy with the last-four step.
                    _vm1099S.PrintLast4Ssn()
                End If
                _vm1099S.Print1099S(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm1099S.Prepare1099S(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' The transaction part tested here is the one the last Prepare1099S call left
                    ' in txtTrans.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Every entry in lstSSN is fed to Combined1099S.
                            _vm1099S.Combined1099S(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' Prints the 1099S total once, after all Combined1099S calls.
                        _vm1099S.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Copy C of 1099S comes after the optional totals.
                _vm1099S.Print1099S(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_S  
                Dim n As Integer = 0
                ' The 1099S flag update runs for every entry when output is not "View".
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm1099S.SetPrinted1099S(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

        ' print 3921
        If opt3921.Checked And opt1096.CheckState = CheckState.Unchecked Then
            ' The 3921 block, like the 1099Ltc block, has four copies. Copy C prints without
            ' totals, and copy D carries the totals pass. It uses _vm3921 and PrintTax3921.
            PrintTax3921.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Cleared before each of the four copies.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' Prepare3921 is called once per entry of the copy.
                        _vm3921.Prepare3921(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If
                ' Copy A of 3921 is printed.
                _vm3921.Print3921(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm3921.Prepare3921(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_3921 
                If optYes.Checked = True Then
                    ' Only copy B of 3921 calls PrintLast4Ssn, and only when optYes is checked.
                    _vm3921.PrintLast4Ssn()
                End If
                _vm3921.Print3921(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm3921.Prepare3921(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                ' Copy C of 3921 is printed straight after its Prepare loop, since its totals are
                ' tied to copy D.
                _vm3921.Print3921(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ' Copy D of 3921 prepares every entry again and prints with note "D".
            If chkD.CheckState = CheckState.Checked Then
                'print d
                typeOfNote = "D"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm3921.Prepare3921(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' The totals condition for 3921 uses the last entry's transaction part from
                    ' copy D's Prepare loop.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Combined3921 receives each entry before the single PrintTotal call.
                            _vm3921.Combined3921(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' PrintTotal for 3921 runs before copy D is printed.
                        _vm3921.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Copy D of 3921 is printed after its optional totals.
                _vm3921.Print3921(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_3921 
                Dim n As Integer = 0
                ' The flag update for 3921 follows all four copies whenever output is not "View".
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm3921.SetPrinted3921(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

        ' print 3922
        If opt3922.Checked And opt1096.CheckState = CheckState.Unchecked Then

            ' The 3922 block has only copies A, B and C, with totals on copy C, even though 3921
            ' above uses a copy D. It works through _vm3922 and PrintTax3922.
            PrintTax3922.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Each copy starts with an emptied lstTemp.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' One Prepare3922 call per entry.
                        _vm3922.Prepare3922(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If
                ' Copy A of 3922 is printed.
                _vm3922.Print3922(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm3922.Prepare3922(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_3922 
                If optYes.Checked = True Then
                    ' Last-four step for 3922, copy B only.
                    _vm3922.PrintLast4Ssn()
                End If
                _vm3922.Print3922(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm3922.Prepare3922(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' Tests the last prepared entry's transaction part.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Every entry is passed to Combined3922 before the total.
                            _vm3922.Combined3922(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' PrintTotal for 3922 runs once, before copy C is printed.
                        _vm3922.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Copy C of 3922 follows the optional totals.
                _vm3922.Print3922(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_3922 
                Dim n As Integer = 0
                ' Marks each entry for 3922 when output is not "View".
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm3922.SetPrinted3922(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

        'print form 5498Esa
        If opt5498ESA.Checked And opt1096.CheckState = CheckState.Unchecked Then
            ' The 5498Esa block is driven by opt5498ESA and works through _vm5498Esa and
            ' PrintTax5498Esa, with copies A, B and C and totals on copy C.
            PrintTax5498Esa.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Cleared so earlier copies' entries are not prepared again.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' Prepare5498Esa is called once per entry.
                        _vm5498Esa.Prepare5498Esa(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If
                ' Prints copy A of 5498Esa.
                _vm5498Esa.Print5498Esa(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm5498Esa.Prepare5498Esa(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_5498ESA
                If optYes.Checked Then
                    ' Tests optYes.Checked directly, with the same effect as the "= True" form,
                    ' and only for copy B.
                    _vm5498Esa.PrintLast4Ssn()
                End If
                _vm5498Esa.Print5498Esa(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm5498Esa.Prepare5498Esa(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' The totals pass depends on the transaction part left by the last
                    ' Prepare5498Esa call.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Combined5498Esa receives every entry before PrintTotal.
                            _vm5498Esa.Combined5498Esa(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' One PrintTotal call for 5498Esa.
                        _vm5498Esa.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Copy C of 5498Esa is printed after the optional totals.
                _vm5498Esa.Print5498Esa(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_5498ESA 
                Dim n As Integer = 0
                ' The 5498Esa flag update covers every entry when output is not "View".
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm5498Esa.SetPrinted5498Esa(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If


        'print form 5498MSA
        If opt5498MSA.Checked And opt1096.CheckState = CheckState.Unchecked Then
            ' The last block is entered when opt5498MSA is checked, but it works through _vm5498Sa
            ' and clears PrintTax5498Sa.BPrintError. It has copies A, B and C, with totals on copy
            ' C.
            PrintTax5498Sa.BPrintError = False
            If chkA.CheckState = CheckState.Checked Then
                'print a
                typeOfNote = "A"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    ' Each copy refills lstTemp from lstSSN.
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        ' Prepare5498Sa is called once per entry before this copy's print.
                        _vm5498Sa.Prepare5498Sa(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If
                ' Copy A is printed through Print5498Sa.
                _vm5498Sa.Print5498Sa(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkB.CheckState = CheckState.Checked Then
                'print b
                typeOfNote = "B"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm5498Sa.Prepare5498Sa(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                'Change to select_all_printing_5498MSA 
                If optYes.Checked = True Then
                    ' Copy B is the only copy that calls PrintLast4Ssn here, and only when optYes
                    ' is checked.
                    _vm5498Sa.PrintLast4Ssn()
                End If
                _vm5498Sa.Print5498Sa(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            If chkC.CheckState = CheckState.Checked Then
                'print c
                typeOfNote = "C"
                'print the SSNs selected
                itemCount = lstSSN.Items.Count
                If itemCount > 0 Then
                    lstTemp.Items.Clear()
                    j = 0
                    While (j <> itemCount)
                        lstTemp.Items.Add(lstSSN.Items(j).ToString())
                        j = j + 1
                    End While
                    k = 0
                    While (k <> lstTemp.Items.Count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(k).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(k).ToString(), 3))
                        _vm5498Sa.Prepare5498Sa(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        k = k + 1
                    End While

                End If

                If chkTotal.Checked = True Then
                    ' The transaction part tested is the one left by the last Prepare5498Sa call.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        m = 0
                        While (m <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(m).ToString(), 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(m).ToString(), 3))
                            ' Combined5498Sa gets each entry before the total is printed.
                            _vm5498Sa.Combined5498Sa(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            m = m + 1
                        End While
                        ' PrintTotal runs once, before copy C is printed.
                        _vm5498Sa.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If

                End If

                ' Copy C is printed through Print5498Sa after the optional totals.
                _vm5498Sa.Print5498Sa(output, typeOfNote, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, typeOfPrinting)

            End If

            ''update the print flag based on user's selection
            ''if user doesnt select preprinted then dont update the flag
            If Not output = "View" Then
                'Change to select_all_setPrinted_5498MSA 
                Dim n As Integer = 0
                ' The final flag update marks every entry through SetPrinted5498Sa whenever output
                ' is not "View". The text boxes are left holding the last entry's parts when the
                ' method returns.
                While (n <> lstSSN.Items.Count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(n).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(n).ToString(), 3))
                    _vm5498Sa.SetPrinted5498Sa(txtRecipId.Text, txtTrans.Text)
                    n = n + 1
                End While
            End If
        End If

    End Sub
#End Region


End Class
