' Handles the cmdUp button on the TaxPrint form by marking the rows selected in lstPrinted as not
' printed for whichever form type's option control is checked. Each selected row is first turned
' into a text entry in lstSSN: the first column, ten spaces, then the trimmed last two characters
' of the second column. Each form block then reads those entries back by position, the first nine
' characters into txtRecipId and the last three into txtTrans, and passes both texts to that form
' type's view model SetNotPrinted method. The text boxes and lstSSN are shared working state
' between these steps. When the blocks finish, memory is flushed, the list boxes are reset and
' lstSSN is cleared.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing runs unless lstPrinted has items, and the form blocks act only on its selected rows.
    ''' The counter i is set to zero once, before any block, and each block loops while i differs
    ''' from the lstSSN count, calling its view model once per entry.
    ''' </summary>
    Private Sub cmdUp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUp.Click

        ' Both values are rebuilt for each selected row and exist only to build one lstSSN entry.
        Dim CurrentRecipName, CurrentRecipSSN As String
        ' Index into lstSSN used by the form blocks below; it is set to zero once, before the
        ' first block.
        Dim i As Integer
        ' Separator that keeps the name slice and the trailing slice of each entry apart when they
        ' are read back.
        Dim StrPad As String
        ' One composed lstSSN entry, for example "Smith" & ten spaces & "07" gives "Smith
        ' 07".
        Dim StrTmpHolder As String


        ' When lstPrinted is empty the handler does nothing at all: no message, no view model call
        ' and no reset.
        If lstPrinted.Items.Count <> 0 Then 'note this should always have something in it
            i = 0
            ' lstSSN is rebuilt from the current selection each time, so entries from an earlier
            ' click are never processed again.
            lstSSN.Items.Clear() 'start with empty list
            ' Ten spaces is more than both slice widths read later (nine from the left, three from
            ' the right). A left slice therefore never reaches the trailing value, and a right
            ' slice never reaches the name.
            StrPad = New String(" "c, 10)

            'force form variables to be current, because user may have changed them
            '  after having made a form-add or editing history entry
            txtLink.Text = StrFormLink

            For Each dr As DataRowView In lstPrinted.SelectedItems 'foreach selected recipient name in box at top of window
                ' Column 0 becomes the name part; it is used as text without any length check.
                CurrentRecipName = dr(0).ToString()
                ' Only the last two characters of column 1 are kept, then trimmed. A one-character
                ' value yields one character, and the pad then fills the rest of the right slice
                ' read later.
                CurrentRecipSSN = Trim(StringUtil.GetRight(dr(1).ToString(), 2))
                ' With a name "Smith" and a trailing value "07", the entry is "Smith" + 10 spaces
                ' + "07", 17 characters in all.
                StrTmpHolder = CurrentRecipName & StrPad & CurrentRecipSSN
                lstSSN.Items.Add(StrTmpHolder)
            Next

            ' An empty lstSSN means nothing was selected in lstPrinted. The message wording
            ' follows the software version, and the handler exits before any view model call or
            ' reset. txtLink has already been updated at this point.
            If lstSSN.Items.Count = 0 Then
                If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.AcaSponsor Then
                    MsgBox("Please select employee(s) from the bottom window first.", MsgBoxStyle.Critical, "Print ACA Form")

                Else
                    MsgBox("Please select recipient(s)/payee(s) from the bottom window first.", MsgBoxStyle.Critical, "Print Tax Form")

                End If
                Exit Sub

            End If

            ' Each form type has its own block guarded by its option control, and every block
            ' follows the same steps. The Checked comparison decides which view model receives the
            ' entries.
            If opt1095B.Checked = True Then
                ' txtRecipId and txtTrans are overwritten on each pass and carry the values into
                ' the call. After the loop they hold the values of the last entry processed.
                While i <> lstSSN.Items.Count
                    ' Left nine of "Smith          07" is "Smith    ", trimmed to "Smith". A name
                    ' longer than nine characters reaches the view model cut to its first nine
                    ' characters.
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    ' Right three of the same entry is " 07", trimmed to "07". The pad space is
                    ' dropped, so this gives back exactly the value trimmed at the top of the
                    ' handler.
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    ' One call per entry, with the two text box values as the key for the record
                    ' to mark.
                    _vm1095B.SetNotPrinted1095B(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While
            End If
            If opt1095C.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1095C.SetNotPrinted1095C(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While
            End If
            If opt1094B.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1094B.SetNotPrinted1094B(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While
            End If
            If opt1094C.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1094C.SetNotPrinted1094C(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While
            End If

            ' Same steps as the ACA blocks, with the W-2 view model receiving the entries.
            If optW2.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vmw2.SetNotPrintedW2(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While
            End If

            ' Corrected W-2 entries go to their own view model, separate from the plain W-2 block
            ' above.
            If optW2C.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vmw2C.SetNotPrintedW2C(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While
            End If

            If optW2G.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vmW2G.SetNotPrintedW2G(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While
            End If

            ' The 1099 family starts here. Each variant has its own option control and view model,
            ' and the parsing of each entry is identical.
            If opt99A.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1099A.SetNotPrinted1099A(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If

            If opt99B.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    ' The method name here does not follow the SetNotPrinted1099 pattern used by
                    ' most blocks; the arguments are the same two texts.
                    _vm1099B.SetNotPrinted99B(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt99C.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1099C.SetNotPrinted1099C(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            ' Only this block responds to opt99CAP. The call takes the same name and trailing
            ' value pair as the other blocks.
            If opt99CAP.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1099Cap.SetNotPrinted1099Cap(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt99DIV.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1099Div.SetNotPrinted99Div(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt99G.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1099G.SetNotPrinted1099G(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt99INT.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1099Int.SetNotPrinted99Int(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt99LTC.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1099Ltc.SetNotPrinted1099Ltc(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt99MISC.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1099Misc.SetNotPrinted99Misc(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            ' The opt99MSA option routes entries to the _vm1099Sa view model.
            If opt99MSA.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1099Sa.SetNotPrinted1099Sa(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt99OID.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1099OId.SetNotPrinted99Oid(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt99PATR.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))


                    ' Same parsing as the other blocks; only the receiving view model differs.
                    _vm1099Patr.SetNotPrinted1099Patr(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt99Q.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1099Q.SetNotPrinted1099Q(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt99R.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))


                    _vm1099R.SetNotPrinted99R(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt99S.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1099S.SetNotPrinted1099S(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If

            ' The 1098 family follows, again one option control and one view model per variant.
            If opt98.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1098.SetNotPrinted1098(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt98E.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1098E.SetNotPrinted1098E(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt98T.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm1098T.SetNotPrinted1098T(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If


            ' The 3921 and 3922 blocks read each entry the same way as every block above.
            If opt3921.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm3921.SetNotPrinted3921(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt3922.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))


                    _vm3922.SetNotPrinted3922(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If

            ' The 5498 variants come last among the form blocks. Each passes the same left nine
            ' and right three texts to its own view model.
            If opt5498.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm5498.SetNotPrinted5498(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            If opt5498ESA.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))


                    _vm5498Esa.SetNotPrinted5498Esa(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If
            ' opt5498MSA routes entries to the _vm5498Sa view model.
            If opt5498MSA.Checked = True Then
                While i <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(i).ToString(), 3))

                    _vm5498Sa.SetNotPrinted5498Sa(txtRecipId.Text, txtTrans.Text)

                    i = i + 1
                End While  'i = last selection
            End If

            ' Called once, after every checked block has finished its calls, and before the list
            ' boxes are reset.
            Utilities.MyMsg.FlushMemory()

            ' Runs only on the path where something was selected. On the empty-selection exit
            ' above the lists keep their current state.
            ResetListboxes()
            ' Clearing here leaves no stale entries behind, although the next click rebuilds the
            ' list anyway.
            lstSSN.Items.Clear() 'clear the bottom list

            ' The last step of a click that processed a selection; it is not reached on the
            ' empty-selection exit.
            ResetButton1094()

        End If
    End Sub

End Class
