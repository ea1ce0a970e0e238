' Marks the recipients selected in the payee list as printed for whichever form-type option is
' checked, and handles closing the print form. The mark step first copies each selected row into
' lstSSN as a fixed-layout string of id, ten spaces and a short transaction code. It then walks
' lstSSN and reads the id and code back out of each entry by position. Each pair passes through
' txtRecipId and txtTrans before it goes to the print setter on the view model field for that form
' type. The exit handler closes the popup, this form and the host's forms, then may open the
' on-screen tutorial.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    'ViewModel Instance Variables

    Private Sub cmdDown_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDown.Click

        ' i is a single index shared by every form-type loop below and is set to zero only once.
        ' If two options were checked, the first block in this order would use every entry, and
        ' the later block would find i already equal to the count and skip its loop.
        Dim i As Integer
        Dim rid As String
        Dim trans As String
        Dim Buffer As String
        Dim info As String
        Dim rdr As DataRowView
        ' With an empty payee list nothing happens at all: no message is shown, no view model is
        ' called and lstSSN keeps whatever it held.
        If lstPayees.Items.Count <> 0 Then
            i = 0
            ' lstSSN is rebuilt on every click, so entries from an earlier selection never reach a
            ' view model.
            lstSSN.Items.Clear()
            ' The ten spaces sit between id and code, so the three-character read from the right
            ' below sees only the code and some padding, never part of the id.
            Buffer = New String(" "c, 10)
            For Each rdr In lstPayees.SelectedItems
                ' Column 0 of each selected DataRowView is taken as the recipient id, kept as
                ' text.
                rid = rdr.Item(0).ToString
                ' Only the last two characters of column 1 are kept, then trimmed. A value ending
                ' in "07" gives "07", and one ending in " 7" gives "7".
                trans = Trim(StringUtil.GetRight(rdr.Item(1).ToString, 2))
                ' Example: id "123456789" and code "07" build "123456789" followed by ten spaces
                ' and "07". That is a 21-character entry whose first nine characters are the id
                ' and whose last three are " 07".
                info = rid & Buffer & trans
                lstSSN.Items.Add(info)
            Next
            ' An empty lstSSN here means the payee list has rows but none is selected. The wording
            ' depends on whether the software version is the AcaBasic permission, and the early
            ' exit also skips the cleanup at the end of the handler.
            If lstSSN.Items.Count = 0 Then
                If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.AcaBasic Then
                    MsgBox("Please select employee(s) from the top window first.",
                        MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Print ACA Form")
                Else
                    MsgBox("Please select recipient(s) from the top window first.",
                       MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Print Tax Form")

                End If
                Exit Sub
            End If

            ' Every block below has this same shape and differs only in the option it tests and
            ' the view model setter it calls. Supporting another form type means adding one more
            ' block with its own option and view model, and it will still share i.
            If optW2.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    ' The left nine characters, trimmed, recover the id from the entry built
                    ' above. With the example entry this gives "123456789", and an id longer than
                    ' nine characters comes back cut to its first nine.
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    ' The right three characters hold the code plus any leading padding, so
                    ' trimming turns " 07" into "07" and "  7" into "7".
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    ' The values are passed through the text boxes instead of straight from the
                    ' entry. After the loop those boxes still show the id and code of the last
                    ' entry processed.
                    _vmw2.SetPrintedW2(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If optW2C.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vmw2C.SetPrintedW2C(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If optW2G.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vmW2G.SetPrintedW2G(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If


            If opt99A.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099A.SetPrinted1099A(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99B.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099B.SetPrinted99B(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99C.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099C.SetPrinted1099C(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99CAP.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099Cap.SetPrinted1099Cap(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99DIV.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099Div.SetPrinted99Div(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99G.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099G.SetPrinted1099G(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99INT.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099Int.SetPrinted99Int(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99LTC.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099Ltc.SetPrinted1099Ltc(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If


            If opt99MISC.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099Misc.SetPrinted99Misc(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99MSA.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099Sa.SetPrinted1099Sa(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99OID.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099OId.SetPrinted99Oid(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99PATR.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099Patr.SetPrinted1099Patr(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99Q.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099Q.SetPrinted1099Q(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99R.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099R.SetPrinted99R(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt99S.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099S.SetPrinted1099S(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            ' The 1098 options follow the same pattern. They do work only if no 1099 or W-2 option
            ' earlier in this sequence was checked, since such a block would already have moved i
            ' to the count.
            If opt98.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1098.SetPrinted1098(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt98E.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1098E.SetPrinted1098E(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt98T.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1098T.SetPrinted1098T(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt3921.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm3921.SetPrinted3921(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt3922.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm3922.SetPrinted3922(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt5498.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm5498.SetPrinted5498(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt5498ESA.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm5498Esa.SetPrinted5498Esa(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop

            End If
            If opt5498MSA.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm5498Sa.SetPrinted5498Sa(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop

            End If
            ' The 1095 and 1094 blocks reuse the same id and code layout as the other forms, so
            ' the nine-character id and three-character code reads apply unchanged.
            If opt1095B.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1095B.SetPrinted1095B(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt1095C.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1095C.SetPrinted1095C(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If

            ' Because the early exit above guarantees at least one entry, an earlier checked block
            ' always leaves i equal to the count. That makes these last blocks no-ops in that
            ' case.
            If opt1094B.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1094B.SetPrinted1094B(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
            If opt1094C.Checked = True Then
                Do Until i = lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1094C.SetPrinted1094C(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If


            ' The cleanup runs whether or not any option was checked. When none matched, the
            ' entries were built but no setter was called.
            MyMsg.FlushMemory()
            ' The listboxes are reset only after every setter call has finished, so the loops
            ' above read a stable lstSSN.
            ResetListboxes()
            ' Clearing lstSSN again leaves it empty between clicks, in step with the rebuild at
            ' the start of the handler.
            lstSSN.Items.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Closes the popup message, this form and the host's other forms, then checks whether the
    ''' tutorial should be shown. The code after Me.Close still runs, because Close does not end the
    ''' handler.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ClosePopupMessage()
        Me.Close()
        MdiHost.CloseForms()

        ' A new TutorialOnScreenVm is created on each exit, and its CheckTutorial result alone
        ' decides whether the tutorial window opens.
        Dim vm As New TutorialOnScreenVm
        Dim bln As Boolean
        bln = vm.CheckTutorial()
        If bln = True Then
            ' The tutorial form is created as a new instance each time and shown modeless, so the
            ' exit handler returns right after it appears.
            Dim frm As New TutorialOnScreen
            frm.Show()
            ' Both tab selections are set after Show, so the window ends up on the first page of
            ' both its tab controls regardless of their designer defaults.
            frm.tabTutorial.SelectedIndex = 0
            frm.TabACAguide.SelectedIndex = 0
        End If

    End Sub

End Class
