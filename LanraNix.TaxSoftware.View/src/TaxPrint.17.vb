' Rebuilds the print form's two recipient lists, lstPayees and lstPrinted, for the current filer
' and the chosen tax form, then shows or hides the print controls depending on whether anything
' was found. CollectingRecipients first reads the on-screen options into locals: the corrected
' flag, filing method, address position and NEC filter. It then hands them, with the sort choice,
' search text and both list boxes, to the view model whose form description matches
' cboTaxForm.Text. Afterwards the item counts of both lists decide between an error message with
' disabled commands and a ready-to-print layout. Nothing runs unless _currFilerVm is set.
Imports System.Drawing.Printing
Imports LanraNix.TaxSoftware.Common
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.View.Common
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.WinForms

Partial Friend Class TaxPrint
    Inherits Form

    ''' <summary>
    ''' Refreshes the recipient lists and the print controls from the current filer and form
    ''' settings. Call it again whenever the form, sort, search text or any option changes, because
    ''' every call starts from cleared lists.
    ''' </summary>
    Public Sub CollectingRecipients()

        Dim strError As String
        Dim blnCorrected As Boolean
        ' Stays empty unless cbNEC is visible, and only the 1099-MISC branch passes it on.
        Dim ProcessIds As String = String.Empty
        ' With no current filer, the lists, label and buttons keep their previous state.
        If Not _currFilerVm Is Nothing Then
            ' In WinForms, Items.Clear throws while a list box is data-bound, so DataSource has to
            ' be released before the two Clear calls.
            lstPayees.DataSource = Nothing
            lstPrinted.DataSource = Nothing
            lstPayees.Items.Clear()
            lstPrinted.Items.Clear()
            ' These two tests together simply copy chkCorrected.Checked into blnCorrected.
            If chkCorrected.Checked Then blnCorrected = True
            If chkCorrected.Checked = False Then blnCorrected = False
            Dim iFillingMethod As Integer
            ' GetFillingMethod decides only while fra96Info is shown; otherwise the method is
            ' fixed at 2.
            If fra96Info.Visible Then
                iFillingMethod = GetFillingMethod()
            Else
                iFillingMethod = 2
            End If

            Dim IsAddress As Boolean
            ' IsAddress is True only when optTop is checked and is passed to every view model
            ' below.
            If optTop.Checked Then
                IsAddress = True
            Else
                IsAddress = False
            End If

            ' Maps the NEC combo text to "1" for "NEC", "0" for "NON-NEC" and empty for blank
            ' text. Any other text keeps the initial empty value.
            If cbNEC.Visible Then
                If cbNEC.Text = "NEC" Then
                    ProcessIds = "1"
                End If
                If cbNEC.Text = "NON-NEC" Then
                    ProcessIds = "0"
                End If
                If cbNEC.Text = String.Empty Then
                    ProcessIds = String.Empty
                End If
            End If

            ' Text equal to _vm.SelectTaxForm means no form has been chosen, so no view model is
            ' called and both lists stay empty.
            If Not cboTaxForm.Text = _vm.SelectTaxForm Then
                ' Each form has its own If rather than an ElseIf, so every comparison is evaluated
                ' on each call. Text that matches no description leaves both lists as cleared
                ' above, and the empty-list branch below then reports it.
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1098) Then
                    _vm1098.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1098e) Then
                    _vm1098E.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1098t) Then
                    _vm1098T.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099a) Then
                    _vm1099A.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099b) Then
                    _vm1099B.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099c) Then
                    _vm1099C.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099cap) Then
                    _vm1099Cap.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099div) Then
                    _vm1099Div.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099g) Then
                    _vm1099G.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099int) Then
                    _vm1099Int.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099ltc) Then
                    _vm1099Ltc.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099misc) Then
                    ' 1099-MISC is the only call that receives the NEC filter as an extra final
                    ' argument.
                    _vm1099Misc.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress, ProcessIds)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099oid) Then
                    _vm1099OId.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099patr) Then
                    _vm1099Patr.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099q) Then
                    _vm1099Q.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099r) Then
                    _vm1099R.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If

                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099s) Then
                    _vm1099S.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099sa) Then
                    _vm1099Sa.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2g) Then
                    _vmW2G.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._3921) Then
                    _vm3921.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._3922) Then
                    _vm3922.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If

                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._5498) Then
                    _vm5498.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._5498esa) Then
                    _vm5498Esa.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._5498sa) Then
                    _vm5498Sa.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2) Then
                    ' The W-2 call takes no corrected flag, so chkCorrected has no effect on this
                    ' form.
                    _vmw2.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W3) Then
                    ' W-3 passes the selected state text in the position where most forms pass the
                    ' corrected flag.
                    _vmw3.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, cboState.Text, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2c) Then
                    ' W-2c passes the year from cboYearW2C, while W-3c below passes the year from
                    ' cboYear.
                    _vmw2C.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, cboYearW2C.Text, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W3C) Then
                    _vmw3C.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, cboYear.Text, iFillingMethod, IsAddress)
                End If

                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095B) Then
                    ' An unchecked continuation box lists recipients for normal printing. Any
                    ' other check state, including Indeterminate, switches to the continuation
                    ' population instead.
                    If chkContinuation.CheckState = CheckState.Unchecked Then
                        _vm1095B.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                    Else
                        _vm1095B.PopulateRecipientsForContinuation(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                    End If

                End If
                ' Follows the same continuation switch as 1095-B.
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095C) Then
                    If chkContinuation.CheckState = CheckState.Unchecked Then
                        _vm1095C.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                    Else
                        _vm1095C.PopulateRecipientsForContinuation(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                    End If
                End If

                ' 1094-B and 1094-C follow the common pattern with no extra arguments.
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094B) Then
                    _vm1094B.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
                If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094C) Then
                    _vm1094C.PopulateRecipientsForPrinting(_currFilerVm.Id, lstPayees, lstPrinted, cboTaxForm.Text, cboSort.Text, txtSearch.Text, blnCorrected, iFillingMethod, IsAddress)
                End If
            Else
                ' Clearing in the placeholder case makes sure the count check below takes the
                ' empty branch.
                lstPayees.Items.Clear()
                lstPrinted.Items.Clear()
            End If
            ' Clears any selection left over from the previous population, then repaints both
            ' lists so the cleared or refilled contents show at once.
            lstPayees.SelectedIndex = -1
            lstPrinted.SelectedIndex = -1
            lstPayees.Refresh()
            lstPrinted.Refresh()
            ' The label is blanked here and written again only in the empty-list branch.
            lblMessage.Text = String.Empty

            ' The wording depends on the edition. Payroll refers to a company and other versions
            ' to a payer. The two trailing line breaks separate it from the hint appended below.
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Payroll Then
                strError = "No " & cboTaxForm.Text & " information for this company!" & vbNewLine & vbNewLine
            Else
                strError = "No " & cboTaxForm.Text & " tax information for this payer!" & vbNewLine & vbNewLine
            End If

            ' The form counts as populated when either list has at least one item. Only when both
            ' are empty are the commands disabled.
            Dim blnEnabled As Boolean
            If lstPayees.Items.Count = 0 AndAlso lstPrinted.Items.Count = 0 Then
                ' A real form with no recipients gives "No <form> ... !" followed by a blank line
                ' and "Please select a proper tax form." With the placeholder still chosen, the
                ' label is shown but left empty, so it does not complain.
                If Not cboTaxForm.Text = _vm.SelectTaxForm Then
                    strError = strError & "Please select a proper tax form."
                Else
                    strError = String.Empty
                End If
                lblMessage.Text = strError
                lblMessage.Visible = True
                blnEnabled = False
                ' Passes False so the recipient lists are shown in their empty state. The block
                ' below then hides sorting, alignment and payee frames and disables every
                ' print-related command.
                DiplayRecipientList(blnEnabled)
                lbSort.Visible = False
                cboSort.Visible = False
                fraYearW2C.Visible = False
                cmdSelectAll.Enabled = False
                cmdUp.Enabled = False
                cmdDown.Enabled = False
                cmdPrint.Enabled = False
                cmdPreview.Enabled = False
                cmdTestPrint.Visible = False
                fraAlign.Visible = False
                fraPayees.Visible = False
                ' The count, amount, federal tax and printed totals are cleared so figures from
                ' the previous form are not left on screen.
                txtCount.Text = String.Empty
                txtAmt.Text = String.Empty
                txtFedTax.Text = String.Empty
                txtPrinted.Text = String.Empty
            Else
                lblMessage.Visible = False
                blnEnabled = True
                ' Passes True, and the statements below restore the sort controls, alignment
                ' frame, payee frame and test-print button.
                DiplayRecipientList(blnEnabled)

                lbSort.Visible = True
                cboSort.Visible = True
                cmdSelectAll.Enabled = True
                ' cmdUp is disabled only while optW3C is checked. cmdDown is enabled regardless.
                cmdUp.Enabled = IIf(optW3C.Checked, False, True)
                cmdDown.Enabled = True
                cmdPrint.Enabled = True
                cmdPreview.Enabled = True
                cmdTestPrint.Visible = True
                fraAlign.Visible = True
                fraPayees.Visible = True
                ' When the continuation box is hidden and unchecked, the preprinted option is
                ' forced on. Otherwise the user's current print-style choice is kept.
                If chkContinuation.Visible = False AndAlso chkContinuation.CheckState = CheckState.Unchecked Then
                    optPreprinted.Checked = True
                End If
            End If
        End If
    End Sub

End Class
