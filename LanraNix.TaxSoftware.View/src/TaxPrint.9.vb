' A print form that prints the ACA 1095-B or 1095-C forms for the recipients queued in lstSSN,
' toggles selection of the payee and printed-recipient lists, and opens a test-print help window.
' PrintAca splits each lstSSN entry into an SSN and a transcript number. It hands these to the
' 1095 view model for preparation, turns the option buttons into plain strings for the print call,
' and marks recipients printed once a real print succeeds. cmdSelectAll_Click shares the
' _bList1/_bList2 flags, which record whether lstPayees or lstPrinted is the list in view, and
' uses the button caption itself as the select/deselect state.
Option Strict Off
Option Explicit On

Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The 1095-B and 1095-C blocks are tested separately and each keeps its own BPrintError flag,
    ''' but both read the same orientation, form, type, continuation and offset controls; output is
    ''' passed on unchanged to the print call and compared with "View" afterwards.
    ''' </summary>
    Private Sub PrintAca(ByRef output As String)

        Dim i As Integer

        Dim sForm As String = String.Empty
        Dim sType As String = String.Empty
        Dim sOrientation As String
        Dim sContinuation As String

        If (Me.opt1095B.Checked = True) Then
            ' The flag is cleared before the attempt so an error left from an earlier run cannot
            ' stop this run's recipients from being marked printed.
            PrintTax1095B.BPrintError = False

            Try

                For i = 0 To Me.lstSSN.Items.Count - 1

                    ' Each list item holds the SSN in its first 9 characters and the transcript
                    ' number in its last 3; the parts go through txtRecipId and txtTrans, so those
                    ' boxes end up holding the last item, and an empty list prepares nothing but
                    ' still reaches the print call.
                    Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(i).ToString, 9))
                    Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(i).ToString, 3))
                    _vm1095B.Prepare1095B(Me.txtCompID.Text, Me.txtRecipId.Text, Me.txtTrans.Text)

                Next i

                If Me.optYes.Checked = True Then

                    ' Called once, after every recipient has been prepared, so the last-four-SSN
                    ' option applies to the whole batch.
                    _vm1095B.PrintLast4Ssn()

                End If

                If Me.optPortrait.Checked = True Then
                    sOrientation = "Portrait"
                Else
                    sOrientation = "Landscape"
                End If

                If Me.chkContinuation.CheckState = CheckState.Checked Then
                    ' The continuation choice travels to the view model as the text "True" or
                    ' "False", not as a Boolean.
                    sContinuation = "True"
                Else
                    sContinuation = "False"
                End If

                'ONLY select Preprinted or Laser Generated
                If Me.optPreprinted.Checked = True Then
                    sForm = "Preprinted"
                    ' Preprinted type A always prints landscape, overriding the portrait option
                    ' chosen above.
                    If Me.optA.Checked = True Then sOrientation = "Landscape"

                    ' If no type option is checked, sType keeps its empty starting value; if
                    ' neither Preprinted nor Laser is checked, sForm stays empty too.
                    If Me.optA.Checked = True Then sType = "A"
                    If Me.optB.Checked = True Then sType = "B"
                    If Me.optC.Checked = True Then sType = "C"

                ElseIf Me.optLaser.Checked = True Then
                    ' Laser output maps only types B and C, so choosing A here leaves sType empty.
                    sForm = "Laser Generated"

                    If Me.optB.Checked = True Then sType = "B"
                    If Me.optC.Checked = True Then sType = "C"
                End If

                'resolve the other print options

                _vm1095B.Print1095B(output, sOrientation, sForm, sType, sContinuation, Me.txtTwipUpDown1.Text, Me.txtTwipLeftRight.Text)

            Catch ex As Exception
                ' Setting the flag here is what stops the marking loop below, so a failed print
                ' never records recipients as printed.
                PrintTax1095B.BPrintError = True
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)

            End Try

            ' A preview ("View") never marks forms as printed; any other output marks every listed
            ' recipient once the print call returns without an error.
            If output <> "View" AndAlso Not PrintTax1095B.BPrintError Then
                For i = 0 To Me.lstSSN.Items.Count - 1

                    Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(i).ToString, 9))
                    Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(i).ToString, 3))
                    ' The list is split again exactly as in the preparation loop, so every queued
                    ' recipient is marked, not only those the view model kept.
                    _vm1095B.SetPrinted1095B(Me.txtRecipId.Text, Me.txtTrans.Text)
                Next i
            End If
        End If

        If Me.opt1095C.Checked = True Then
            ' Same flow as the 1095-B block, against the 1095-C view model and its own error flag.
            PrintTax1095C.BPrintError = False

            Try
                'Take entire list box GetRight(str,3) is the transcript number
                'GetLeft(str,9) is the SSN

                For i = 0 To Me.lstSSN.Items.Count - 1

                    Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(i).ToString, 9))
                    Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(i).ToString, 3))
                    ' Prepared one recipient at a time in list order, before any print options are
                    ' read.
                    _vm1095C.Prepare1095C(Me.txtCompID.Text, Me.txtRecipId.Text, Me.txtTrans.Text)

                Next i

                If Me.optYes.Checked = True Then

                    _vm1095C.PrintLast4Ssn()

                End If

                If Me.optPortrait.Checked = True Then
                    sOrientation = "Portrait"
                Else
                    sOrientation = "Landscape"
                End If

                If Me.chkContinuation.CheckState = CheckState.Checked Then
                    sContinuation = "True"
                Else
                    sContinuation = "False"
                End If

                'ONLY select Preprinted or Laser Generated
                If Me.optPreprinted.Checked = True Then
                    sForm = "Preprinted"
                    If Me.optA.Checked = True Then sOrientation = "Landscape"

                    If Me.optA.Checked = True Then sType = "A"
                    If Me.optB.Checked = True Then sType = "B"
                    If Me.optC.Checked = True Then sType = "C"

                ElseIf Me.optLaser.Checked = True Then
                    sForm = "Laser Generated"

                    If Me.optB.Checked = True Then sType = "B"
                    If Me.optC.Checked = True Then sType = "C"
                End If

                'resolve the other print options

                _vm1095C.Print1095C(output, sOrientation, sForm, sType, sContinuation, Me.txtTwipUpDown1.Text, Me.txtTwipLeftRight.Text)

            Catch ex As Exception
                ' As with 1095-B, the flag set here blocks the marking loop that follows.
                PrintTax1095C.BPrintError = True
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)

            End Try

            ' Same rule as for 1095-B: only a non-preview run that ended without an error marks
            ' recipients.
            If output <> "View" AndAlso Not PrintTax1095C.BPrintError Then
                For i = 0 To Me.lstSSN.Items.Count - 1

                    Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(i).ToString, 9))
                    Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(i).ToString, 3))
                    _vm1095C.SetPrinted1095C(Me.txtRecipId.Text, Me.txtTrans.Text)
                Next i
            End If
        End If

    End Sub

    ''' <summary>
    ''' The caption decides the action: a select caption selects rows and switches it to the
    ''' deselect text, and the deselect caption clears both lists and switches it back.
    ''' </summary>
    Private Sub cmdSelectAll_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdSelectAll.Click

        Dim iTel As Integer
        Dim i As Integer
        Dim v As Integer
        iTel = 0

        ' "0" or blank means no limit; any other text goes through CInt, which raises an exception
        ' for non-numeric input before any list is touched.
        If txtThreshold.Text <> "0" AndAlso Trim(txtThreshold.Text) <> "" Then
            iTel = CInt(txtThreshold.Text)
        End If

        ' The queue lists are cleared on every click, for both select and deselect.
        lstSSN.Items.Clear()
        lstTemp.Items.Clear()

        Select Case cmdSelectAll.Text
            Case _vm.SelectAllRecipients, "Select All Employees"
                v = 0
                'checking for the Boolean flags that represent the list box being viewed
                If _bList1 = True Then
                    For i = 0 To lstPayees.Items.Count - 1
                        lstPayees.SetSelected(i, False)
                    Next i
                    _bList1 = True
                    _bList2 = False
                ElseIf _bList2 = True Then
                    For i = 0 To lstPrinted.Items.Count - 1
                        lstPrinted.SetSelected(i, False)
                    Next i
                    _bList2 = True
                    _bList1 = False

                End If

                ' Choice of list: an empty payee list sends the selection to lstPrinted, an empty
                ' printed list sends it to lstPayees, and when both hold rows the _bList flag
                ' picks one. When both are empty the first branch runs, selects nothing and the
                ' count is 0.
                If lstPayees.Items.Count = 0 Then
                    If txtThreshold.Text = "0" OrElse Trim(txtThreshold.Text) = "" Then
                        For i = 0 To lstPrinted.Items.Count - 1
                            lstPrinted.SetSelected(i, True)
                            lblAnalysis.Visible = False
                            lblCount.Visible = True
                            v = v + 1
                            ' The label is refreshed on every row so the count visibly climbs
                            ' during long selections.
                            lblCount.Text = CStr(v) & _vm.SelectAllPrintedRecipients
                            lblCount.Refresh()
                        Next i

                        cmdSelectAll.Text = _vm.DeselectAllRecipients
                        lblCount.Text = v & _vm.SelectAllPrintedRecipients
                        lblCount.Refresh()
                    ElseIf txtThreshold.Text <> "0" OrElse Trim(txtThreshold.Text) <> "" Then
                        ' Clamps the limit to the list size, e.g. threshold 10 with 4 rows gives
                        ' 10 > 3, iTel = 4 and rows 0 to 3; threshold 3 with 4 rows gives 3 > 3
                        ' false and rows 0 to 2.
                        If iTel > lstPrinted.Items.Count - 1 Then
                            iTel = lstPrinted.Items.Count
                        End If

                        For i = 0 To iTel - 1
                            lstPrinted.SetSelected(i, True)
                            lblAnalysis.Visible = False
                            lblCount.Visible = True
                            v = v + 1
                            lblCount.Text = CStr(v) & _vm.SelectAllPrintedRecipients
                            lblCount.Refresh()
                        Next i

                        cmdSelectAll.Text = _vm.DeselectAllRecipients
                        lblCount.Text = v & _vm.SelectAllPrintedRecipients
                        lblCount.Refresh()
                    End If
                    ' Marks lstPrinted as the list in view so the next click works against it.
                    _bList2 = True
                ElseIf lstPrinted.Items.Count = 0 Then
                    If txtThreshold.Text = "0" OrElse Trim(txtThreshold.Text) = "" Then
                        For i = 0 To lstPayees.Items.Count - 1
                            lstPayees.SetSelected(i, True)
                            lblAnalysis.Visible = False
                            lblCount.Visible = True
                            v = v + 1
                            lblCount.Text = CStr(v) & _vm.SelectAllPayeesToPrint
                            lblCount.Refresh()
                        Next i

                        cmdSelectAll.Text = _vm.DeselectAllRecipients
                        lblCount.Text = v & _vm.SelectAllPayeesToPrint
                        lblCount.Refresh()
                    ElseIf txtThreshold.Text <> "0" OrElse Trim(txtThreshold.Text) <> "" Then
                        If iTel > lstPayees.Items.Count - 1 Then
                            iTel = lstPayees.Items.Count
                        End If

                        For i = 0 To iTel - 1
                            lstPayees.SetSelected(i, True)
                            lblAnalysis.Visible = False
                            lblCount.Visible = True
                            v = v + 1
                            lblCount.Text = CStr(v) & _vm.SelectAllPayeesToPrint
                            lblCount.Refresh()
                        Next i

                        cmdSelectAll.Text = _vm.DeselectAllRecipients
                        lblCount.Text = v & _vm.SelectAllPayeesToPrint
                        lblCount.Refresh()
                    End If
                    ' Marks lstPayees as the list in view after selecting from it.
                    _bList1 = True
                ElseIf lstPayees.Items.Count > 0 AndAlso lstPrinted.Items.Count > 0 Then
                    If _bList1 = True Then
                        If txtThreshold.Text = "0" OrElse Trim(txtThreshold.Text) = "" Then

                            For i = 0 To lstPayees.Items.Count - 1
                                lstPayees.SetSelected(i, True)
                                lblAnalysis.Visible = False
                                lblCount.Visible = True
                                v = v + 1
                                lblCount.Text = CStr(v) & _vm.SelectAllPayeesToPrint
                                lblCount.Refresh()
                            Next i

                            cmdSelectAll.Text = _vm.DeselectAllRecipients
                            lblCount.Text = v & _vm.SelectAllPayeesToPrint
                            lblCount.Refresh()
                        ElseIf txtThreshold.Text <> "0" OrElse Trim(txtThreshold.Text) <> "" Then

                            If iTel > lstPayees.Items.Count - 1 Then
                                iTel = lstPayees.Items.Count
                            End If

                            For i = 0 To iTel - 1
                                lstPayees.SetSelected(i, True)
                                lblAnalysis.Visible = False
                                lblCount.Visible = True
                                v = v + 1
                                lblCount.Text = CStr(v) & _vm.SelectAllPayeesToPrint
                                lblCount.Refresh()
                            Next i

                            cmdSelectAll.Text = _vm.DeselectAllRecipients
                            lblCount.Text = v & _vm.SelectAllPayeesToPrint
                            lblCount.Refresh()
                        End If
                    ElseIf _bList2 = True Then
                        ' This branch tests the view model's DefaultThresholdValue where the
                        ' others test the literal "0", so the two agree only when that value is
                        ' "0".
                        If txtThreshold.Text = _vm.DefaultThresholdValue OrElse Trim(txtThreshold.Text) = "" Then

                            For i = 0 To lstPrinted.Items.Count - 1
                                lstPrinted.SetSelected(i, True)
                                lblAnalysis.Visible = False
                                lblCount.Visible = True
                                v = v + 1
                                lblCount.Text = CStr(v) & _vm.SelectAllPrintedRecipients
                                lblCount.Refresh()
                            Next i

                            cmdSelectAll.Text = _vm.DeselectAllRecipients
                            lblCount.Text = v & _vm.SelectAllPrintedRecipients
                            lblCount.Refresh()
                        ElseIf txtThreshold.Text <> _vm.DefaultThresholdValue OrElse Trim(txtThreshold.Text) <> "" Then
                            If iTel > lstPrinted.Items.Count - 1 Then
                                iTel = lstPrinted.Items.Count
                            End If

                            For i = 0 To iTel - 1
                                lstPrinted.SetSelected(i, True)
                                lblAnalysis.Visible = False
                                lblCount.Visible = True
                                v = v + 1
                                lblCount.Text = CStr(v) & _vm.SelectAllPrintedRecipients
                                lblCount.Refresh()
                            Next i

                            cmdSelectAll.Text = _vm.DeselectAllRecipients
                            lblCount.Text = v & _vm.SelectAllPrintedRecipients
                            lblCount.Refresh()
                        End If
                    End If
                End If
                ' ResetButton1094 runs only when the printed list ended up as the list in view.
                If _bList2 = True Then ResetButton1094()

            Case _vm.DeselectAllRecipients
                ' Deselect clears both lists, whichever one was in view.
                lstPayees.SelectedItems.Clear()
                lstPrinted.SelectedItems.Clear()
                cmdPreview.Enabled = True
                cmdPrint.Enabled = True

                lblAnalysis.Visible = True
                lblCount.Visible = False
                ' The second-form checkbox is hidden on deselect and is not shown again by the
                ' select branch.
                chkSecondForm.Visible = False
                cmdSelectAll.Text = _vm.SelectAllRecipients

        End Select

        ' Runs after both select and deselect, so the print totals follow the new selection.
        DisplayPrintTotalBox()

        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Basic Then
            'Replace the word payee with employee for Securety Package as they deal with only W2 forms
            Dim printCount As String = lblCount.Text
            ' String.Replace is case-sensitive, so only lowercase "payee" in the count text
            ' changes.
            printCount = printCount.Replace("payee", "employee")
            lblCount.Text = printCount
        End If

    End Sub

    Private Sub cmdTestPrint_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdTestPrint.Click
        ' Any open RollOverMsg window, whatever its content, blocks a second one, so repeated
        ' clicks open only one window.
        Dim regForm = Application.OpenForms().OfType(Of RollOverMsg).Any

        If regForm = False Then


            ' The PrintTaxForms instance is created only to read the window title.
            Dim test As New PrintTaxForms
            Dim f As New RollOverMsg With {.Text = test.TestPrintTitle}


            ' RollOverMsg is reused for this message: the e-file picture and ACA panel are hidden
            ' and the test-print picture is shown and moved to x = 2.
            f.picEfileMsg.Visible = False
            f.pnlEfileACAmsg.Visible = False
            f.picTestPrint.Visible = True
            f.picTestPrint.Left = 2
            f.cmdClose.Text = "Close"
            ' With OK hidden, Close is the only button left.
            f.cmdOK.Visible = False
            f.Size = New Size(460, 260)

            f.Show()
            ' Left is set after Show, at this form's width plus one; the position is computed from
            ' the width only, not from this form's own Left.
            f.Left = Me.Width + 1
        End If
    End Sub

End Class
