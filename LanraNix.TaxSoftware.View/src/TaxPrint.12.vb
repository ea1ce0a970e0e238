' Keeps the print screen's controls consistent with the tax form being printed, and tracks which
' recipients are selected. SelectTaxForm reads the form name in cboTaxForm, clears copy choices,
' applies copy presets and checks the matching form option. The ACA option handlers then set
' layout, copies, printing mode and alignment for their form, write the form name back into
' cboTaxForm and store a short code in StrFormLink, which SelectLink reads for the 1096 case. The
' Off helpers uncheck whole families of form options and hide or show fra1099, so the order they
' are called in decides whether that frame ends up visible. The two recipient list handlers share
' _intCount, _bList1 and _bList2 to record how many recipients are chosen and from which list,
' then refresh the label, the select-all button and the print totals.
Option Strict Off
Option Explicit On

Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.Extensions
Imports LanraNix.TaxSoftware.View.SharedSubs
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Friend Class TaxPrint
    Inherits Form

#Region "Unchecked Copies when selecting a new form in Form 1 on Tax Print Screen"
    ''' <summary>
    ''' Setting an option's Checked raises its CheckedChanged only when the value actually changes,
    ''' so picking the form whose option is already checked does not rerun that option's handler. A
    ''' name with no matching case leaves only the cleared copies.
    ''' </summary>
    Private Sub SelectTaxForm()

        ' Copy selections are cleared first so that each case starts with no copies chosen before
        ' BasicCopies and ExtraCopies add its own.
        UnchkCopies()

        Select Case cboTaxForm.Text
            Case "W-2"
                ' The W-2 family skips OffW2 and receives both the basic and the extra copy
                ' presets.
                BasicCopies()
                ExtraCopies()
                optW2.Checked = True
            Case "W-2C"
                BasicCopies()
                ExtraCopies()
                optW2C.Checked = True
            ' W-3 and W-3C get no copy presets; only copy A is checked and the recipient list is
            ' shown.
            Case "W-3"
                optW3.Checked = True
                chkA.CheckState = CheckState.Checked
                DiplayRecipientList(True)
            Case "W-3C"
                optW3C.Checked = True
                chkA.CheckState = CheckState.Checked
                DiplayRecipientList(True)
            ' The 1094 forms call no helpers here, because their CheckedChanged handlers below set
            ' every control they need.
            Case "1094-B"
                opt1094B.Checked = True
            Case "1094-C"
                opt1094C.Checked = True
            Case "1095-B"
                OffW2()
                BasicCopies()
                ' Copy D is locked for most 1099, 1098, 5498, 3922 and 1095-B forms. 1095-C, W-2G,
                ' 1099-LTC and 1099-MISC leave chkD and optD as the helpers set them.
                chkD.Enabled = False
                optD.Enabled = False
                opt1095B.Checked = True
            Case "1095-C"
                OffW2()
                BasicCopies()
                opt1095C.Checked = True
            Case "W-2G"
                OffW2()
                BasicCopies()
                ExtraCopies()
                optW2G.Checked = True
            Case "1099-A"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99A.Checked = True
            Case "1099-B"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99B.Checked = True
            Case "1099-C"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99C.Checked = True
            Case "1099-CAP"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99CAP.Checked = True
            Case "1099-DIV"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99DIV.Checked = True
            Case "1099-G"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99G.Checked = True
            Case "1099-INT"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99INT.Checked = True
            Case "1099-LTC"
                OffW2()
                BasicCopies()
                opt99LTC.Checked = True
            ' 1099-MISC is the only 1099 here that also gets ExtraCopies, apart from 1099-R.
            Case "1099-MISC"
                OffW2()
                BasicCopies()
                ExtraCopies()
                opt99MISC.Checked = True
            Case "1099-SA"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99MSA.Checked = True
            Case "1099-OID"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99OID.Checked = True
            Case "1099-PATR"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99PATR.Checked = True
            Case "1099-Q"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99Q.Checked = True
            Case "1099-R"
                OffW2()
                BasicCopies()
                ExtraCopies()
                ' 1099-R turns copy D back on explicitly and locks opt1, opt2, chk1 and chk2
                ' instead.
                chkD.Enabled = True
                optD.Enabled = True
                opt1.Enabled = False
                opt2.Enabled = False
                chk1.Enabled = False
                chk2.Enabled = False
                opt99R.Checked = True
            Case "1099-S"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99S.Checked = True
            Case "1098"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt98.Checked = True
            Case "1098-E"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt98E.Checked = True
            Case "1098-T"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt98T.Checked = True
            Case "3921"
                OffW2()
                BasicCopies()
                ' 3921 enables copy D explicitly rather than relying on the earlier calls.
                chkD.Enabled = True
                optD.Enabled = True
                opt3921.Checked = True
            Case "3922"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt3922.Checked = True
            Case "5498"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt5498.Checked = True
            Case "5498-ESA"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt5498ESA.Checked = True
            Case "5498-SA"
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt5498MSA.Checked = True
            ' 1096 has no option of its own in this list; SelectLink checks the option of the form
            ' recorded in StrFormLink.
            Case "1096"
                OffW2()
                SelectLink()
        End Select
    End Sub

    ''' <summary>
    ''' Hides the W-2 only controls fra96Info and cboState and shows fra1099, so it is the last call
    ''' that decides that frame's visibility when combined with Off1099.
    ''' </summary>
    Private Sub OffW2()
        optW2.Checked = False
        optW2C.Checked = False
        optW3.Checked = False
        optW3C.Checked = False
        fra96Info.Visible = False
        cboState.Visible = False
        fra1099.Visible = True
    End Sub


    ''' <summary>
    ''' Off1099 hides fra1099. When it is followed by OffW2, as in the ACA handlers, the frame ends
    ''' visible; the reverse order leaves it hidden.
    ''' </summary>
    Private Sub Off1099()
        opt99A.Checked = False
        opt99B.Checked = False
        opt99C.Checked = False
        opt99CAP.Checked = False
        opt99DIV.Checked = False
        opt99G.Checked = False
        opt99H.Checked = False
        opt99INT.Checked = False
        opt99LTC.Checked = False
        opt99MISC.Checked = False
        opt99MSA.Checked = False
        opt99OID.Checked = False
        opt99PATR.Checked = False
        opt99Q.Checked = False
        opt99R.Checked = False
        opt99S.Checked = False
        fra1099.Visible = False
    End Sub

    ''' <summary>
    ''' Covers W-2G, 1098, 3921, 3922, 5498 and the ACA options, and also hides fra1099.
    ''' </summary>
    Private Sub Off98()
        optW2G.Checked = False
        opt98.Checked = False
        opt98E.Checked = False
        opt98T.Checked = False
        opt3921.Checked = False
        opt3922.Checked = False
        opt5498.Checked = False
        opt5498ESA.Checked = False
        opt5498MSA.Checked = False
        opt1095B.Checked = False
        opt1095C.Checked = False
        opt1094B.Checked = False
        opt1094C.Checked = False
        fra1099.Visible = False
    End Sub

    ''' <summary>
    ''' Two-up is offered only for 1099-MISC, and three-up is disabled only in that branch; for
    ''' other forms opt3Up keeps its current state.
    ''' </summary>
    Private Sub Frm1099Format()
        If opt99MISC.Checked = True Then
            opt2Up.Enabled = True
            opt3Up.Enabled = False
        Else
            opt2Up.Enabled = False
        End If
        ' Both four-up layouts and the year frames are turned off whichever form is chosen.
        opt4Horiz.Enabled = False
        opt4Vert.Enabled = False
        fraYear.Visible = False
        fraYearW2C.Visible = False
    End Sub

    ''' <summary>
    ''' Enables two-up and both four-up layouts for W-2 printing and leaves opt3Up untouched.
    ''' </summary>
    Private Sub FrmW2Format()
        opt2Up.Enabled = True
        opt4Horiz.Enabled = True
        opt4Vert.Enabled = True
    End Sub

    ''' <summary>
    ''' Each code is tested independently. A code that is not listed, such as "1094B" or "1095C"
    ''' written by the ACA handlers below, checks nothing. Codes here have no hyphen, unlike
    ''' cboTaxForm names: "1099MISC" corresponds to "1099-MISC".
    ''' </summary>
    Private Sub SelectLink()
        If StrFormLink = "W2G" Then optW2G.Checked = True
        If StrFormLink = "1099A" Then opt99A.Checked = True
        If StrFormLink = "1099B" Then opt99B.Checked = True
        If StrFormLink = "1099C" Then opt99C.Checked = True
        If StrFormLink = "1099CAP" Then opt99CAP.Checked = True
        If StrFormLink = "1099DIV" Then opt99DIV.Checked = True
        If StrFormLink = "1099G" Then opt99G.Checked = True
        If StrFormLink = "1099H" Then opt99H.Checked = True
        If StrFormLink = "1099INT" Then opt99INT.Checked = True
        If StrFormLink = "1099LTC" Then opt99LTC.Checked = True
        If StrFormLink = "1099MISC" Then opt99MISC.Checked = True
        If StrFormLink = "1099MSA" Then opt99MSA.Checked = True
        If StrFormLink = "1099OID" Then opt99OID.Checked = True
        If StrFormLink = "1099PATR" Then opt99PATR.Checked = True
        If StrFormLink = "1099Q" Then opt99Q.Checked = True
        If StrFormLink = "1099R" Then opt99R.Checked = True
        If StrFormLink = "1099S" Then opt99S.Checked = True
        If StrFormLink = "1098" Then opt98.Checked = True
        If StrFormLink = "1098E" Then opt98E.Checked = True
        If StrFormLink = "1098T" Then opt98T.Checked = True
        If StrFormLink = "3921" Then opt3921.Checked = True
        If StrFormLink = "3922" Then opt3922.Checked = True
        If StrFormLink = "5498" Then opt5498.Checked = True
        If StrFormLink = "5498ESA" Then opt5498ESA.Checked = True
        If StrFormLink = "5498MSA" Then opt5498MSA.Checked = True
    End Sub
#End Region

    ''' <summary>
    ''' Recounts the selected payees on every selection change and marks lstPayees as the active
    ''' list through _bList1 and _bList2. For example, with 5 of 5 selected the label shows 5
    ''' followed by _vm.SelectPayeesToPrint and the button offers deselect all; with 2 of 5 the
    ''' button text stays as it was.
    ''' </summary>
    Private Sub lstPayees_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles lstPayees.SelectedIndexChanged
        Dim i As Integer

        _bList1 = True
        _bList2 = False
        _intCount = 0
        For i = 0 To lstPayees.Items.Count - 1
            If lstPayees.GetSelected(i) = True Then
                ' The labels swap as soon as any selected item is found; if none is found, the
                ' zero branch below restores them.
                lblAnalysis.Visible = False
                lblCount.Visible = True
                _intCount = _intCount + 1
            End If
        Next
        ' The count is joined directly to the view model text with no separator.
        lblCount.Text = CStr(_intCount) & _vm.SelectPayeesToPrint
        If _intCount > 0 Then
            _bList1 = True
            _bList2 = False
        End If
        ' Only "none selected" or "all selected" changes the select-all button text; a partial
        ' selection keeps its previous wording.
        If _intCount = 0 Then
            lblAnalysis.Visible = True
            lblCount.Visible = False
            cmdSelectAll.Text = _vm.SelectAllRecipients
        ElseIf _intCount = lstPayees.Items.Count Then
            lblAnalysis.Visible = False
            lblCount.Visible = True
            cmdSelectAll.Text = _vm.DeselectAllRecipients
        End If
        DisplayPrintTotalBox()

        ' The summary forms 1094-B, 1094-C, W-3 and 1096 disable cmdDown. It is enabled only when
        ' all four are off and opt1096 is unchecked; an indeterminate opt1096 matches neither
        ' branch, so cmdDown keeps its state.
        If opt1094B.Checked = True OrElse opt1094C.Checked = True OrElse optW3.Checked OrElse
            opt1096.CheckState = CheckState.Checked Then
            cmdDown.Enabled = False
        ElseIf opt1094B.Checked = False AndAlso opt1094C.Checked = False AndAlso optW3.Checked = False AndAlso
            opt1096.CheckState = CheckState.Unchecked Then
            cmdDown.Enabled = True
        End If

        Print2NdForm()

        ResetButton1094()

        ' For the fetb edition the label wording is adjusted. String.Replace is case-sensitive, so
        ' only lowercase "payee" becomes "employee".
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.fetb Then
            Dim strVM As String

            strVM = lblCount.Text
            strVM = strVM.Replace("payee", "employee")
            lblCount.Text = strVM

        End If

    End Sub

    ''' <summary>
    ''' Makes lstPrinted the active list. It clears every payee selection, then counts the selected
    ''' printed recipients the same way the payee handler counts payees.
    ''' </summary>
    Private Sub lstPrinted_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles lstPrinted.SelectedIndexChanged
        Dim i As Integer

        _bList1 = False
        _bList2 = True
        _intCount = 0
        ' SetSelected can raise lstPayees.SelectedIndexChanged, whose handler sets _bList1 to True
        ' and recounts _intCount. The flags are therefore set again after the count below whenever
        ' anything is selected.
        For i = 0 To lstPayees.Items.Count - 1
            lstPayees.SetSelected(i, False)
        Next

        For i = 0 To lstPrinted.Items.Count - 1
            If lstPrinted.GetSelected(i) = True Then
                lblAnalysis.Visible = False
                lblCount.Visible = True
                _intCount = _intCount + 1
            End If
        Next
        ' Uses the printed-recipient text from the view model rather than the payee text.
        lblCount.Text = CStr(_intCount) & _vm.SelectAllPrintedRecipients

        If _intCount > 0 Then
            _bList1 = False
            _bList2 = True
        End If
        If _intCount = 0 Then
            lblAnalysis.Visible = True
            lblCount.Visible = False
            cmdSelectAll.Text = _vm.SelectAllRecipients
        ElseIf _intCount = lstPrinted.Items.Count Then
            lblAnalysis.Visible = False
            lblCount.Visible = True
            cmdSelectAll.Text = _vm.DeselectAllRecipients
        End If
        DisplayPrintTotalBox()

        ' ResetButton1094 runs before Print2NdForm here, the reverse of the order in the payee
        ' handler.
        ResetButton1094()

        Print2NdForm()

        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.fetb Then
            Dim strVM As String

            strVM = lblCount.Text
            strVM = strVM.Replace("payee", "employee")
            lblCount.Text = strVM

        End If

    End Sub


#Region "aca forms"
    ''' <summary>
    ''' Acts only when the option becomes checked, never on uncheck. eventSender is typed as Object,
    ''' so reading Checked from it is a late-bound call, which Option Strict Off permits.
    ''' </summary>
    Private Sub opt1094B_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt1094B.CheckedChanged
        If eventSender.Checked Then
            ' Writes the form's enum description back into cboTaxForm so the combo matches the
            ' option.
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094B)
            ' Calling Off1099 and then OffW2 unchecks both families and leaves fra1099 visible.
            Off1099()
            OffW2()
            LineUpDown1095()
            ColumnLeftRight1095()
            opt1096.CheckState = CheckState.Unchecked
            opt2Up.Checked = False
            opt2Up.Enabled = False
            opt3Up.Enabled = False
            opt4Horiz.Enabled = False
            opt4Vert.Enabled = False
            CopySelectionForAca(True)
            BonusMisc(False)
            EnabledCopies(False)
            TruncateSsn(False)
            fraPrinting.Enabled = True
            ' 1094-B prints only on preprinted stock: laser is disabled and unchecked, and copy A
            ' is forced on.
            optPreprinted.Enabled = True
            optPreprinted.Checked = True
            optLaser.Enabled = False
            optLaser.Checked = False
            chkA.Enabled = True
            optA.Enabled = True
            optA.Checked = True
            chkA.CheckState = CheckState.Checked
            ' Re-checking the option that raised this handler raises no new event, because the
            ' value is already True.
            opt1094B.Checked = True
            DiplayRecipientList(True)
            lbSort.Visible = True
            cboSort.Visible = False
            StrFormLink = "1094B"
            chkEfile.CheckState = CheckState.Unchecked
            ' The payer handler is called directly with a fresh EventArgs so payer-dependent data
            ' refreshes for the new form without any change of payer.
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
            chkSecondForm.Visible = False
            DisplayPrintTotalBox()
            EnableAlignment(True)
            fraFormat.Enabled = False
            fra96Info.Visible = False
            fraYear.Visible = False
            fraYearW2C.Visible = False
            FormatAca(False)
            ' optA's handler is run directly with this handler's own sender and args, so it runs
            ' even when optA was already checked and setting it raised no event.
            optA_CheckedChanged(eventSender, eventArgs)
            fraOrientation.Visible = True
            chkContinuation.Visible = False
            fraPage1094C.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same setup as 1094-B, except that copy A starts unchecked, the copy frame is narrowed with
    ''' basic copies where only copy A is selectable, fraPage1094C is shown, and fraOrientation is
    ''' not touched.
    ''' </summary>
    Private Sub opt1094C_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt1094C.CheckedChanged
        If eventSender.Checked Then
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094C)
            Off1099()
            OffW2()
            LineUpDown1095()
            ColumnLeftRight1095()
            opt1096.CheckState = CheckState.Unchecked
            opt2Up.Checked = False
            opt2Up.Enabled = False
            opt3Up.Enabled = False
            opt4Horiz.Enabled = False
            opt4Vert.Enabled = False
            CopySelectionForAca(True)
            BonusMisc(False)
            EnabledCopies(False)
            TruncateSsn(False)
            fraPrinting.Enabled = True
            optPreprinted.Enabled = True
            optPreprinted.Checked = True
            optLaser.Enabled = False
            optLaser.Checked = False
            ' Unlike 1094-B, chkA is cleared here, while optA is still checked further down.
            chkA.CheckState = CheckState.Unchecked
            opt1094C.Checked = True
            DiplayRecipientList(True)
            lbSort.Visible = True
            cboSort.Visible = False
            StrFormLink = "1094C"
            chkEfile.CheckState = CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
            chkSecondForm.Visible = False
            DisplayPrintTotalBox()
            EnableAlignment(True)
            fraFormat.Enabled = False
            fra96Info.Visible = False
            fraYear.Visible = False
            fraYearW2C.Visible = False
            fraCopy.Width = 200
            BasicCopies()
            optA.Checked = True
            optB.Enabled = False
            optC.Enabled = False
            optA_CheckedChanged(eventSender, eventArgs)
            chkContinuation.Visible = False
            fraPage1094C.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Unlike the 1094 forms, 1095-B allows laser or preprinted printing with neither preselected,
    ''' disables 1096, truncates SSNs and enables copy choices. ResetTaxBoolean runs before any
    ''' control is changed.
    ''' </summary>
    Private Sub opt1095B_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt1095B.CheckedChanged
        If eventSender.Checked Then
            ResetTaxBoolean()
            cboState.Visible = False
            fraYearW2C.Visible = False
            BonusMisc(False)
            TruncateSsn(True)
            Off1099()
            OffW2()
            LineUpDown1095()
            ColumnLeftRight1095()
            EnabledCopies(True)
            opt2Up.Checked = False
            opt2Up.Enabled = False
            opt3Up.Enabled = False
            opt4Horiz.Enabled = False
            opt4Vert.Enabled = False
            opt1096.CheckState = CheckState.Unchecked
            ' opt1096 is both unchecked and disabled, so 1096 cannot be combined with 1095
            ' printing.
            opt1096.Enabled = False
            opt1095B.Checked = True
            optPreprinted.Enabled = True
            optPreprinted.Checked = False
            optLaser.Enabled = True
            optLaser.Checked = False
            StrFormLink = "1095B"
            chkEfile.CheckState = CheckState.Unchecked
            ' UnchkCopies runs before the copy D lock and the BasicCopies defaults further down,
            ' so those presets are applied last.
            UnchkCopies()
            chkD.Enabled = False
            optD.Enabled = False
            chkA.CheckState = CheckState.Unchecked
            CopySelectionForAca(True)
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
            chkSecondForm.Visible = False
            fraFormat.Enabled = False
            fraYear.Visible = False
            fra96Info.Visible = False
            fraCopy.Enabled = True
            DisplayPrintTotalBox()
            EnableAlignment(True)
            FormatAca(True)
            BasicCopies()
            optA.Checked = True
            optA_CheckedChanged(eventSender, eventArgs)
            fraPage1094C.Visible = False
            ' The continuation checkbox names Part IV for 1095-B, while 1095-C uses Part III.
            chkContinuation.Text = "Continuation Form (Part IV)"
        End If
    End Sub

    ''' <summary>
    ''' Follows the 1095-B handler. It differs in the option it checks, the StrFormLink code, an
    ''' extra earlier CopySelectionForAca call and the continuation label.
    ''' </summary>
    Private Sub opt1095C_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt1095C.CheckedChanged
        If eventSender.Checked Then
            ResetTaxBoolean()
            cboState.Visible = False
            fraYearW2C.Visible = False
            BonusMisc(False)
            TruncateSsn(True)
            Off1099()
            OffW2()
            LineUpDown1095()
            ColumnLeftRight1095()
            CopySelectionForAca(True)
            EnabledCopies(True)
            opt2Up.Checked = False
            opt2Up.Enabled = False
            opt3Up.Enabled = False
            opt4Horiz.Enabled = False
            opt4Vert.Enabled = False
            opt1096.CheckState = CheckState.Unchecked
            opt1096.Enabled = False
            opt1095C.Checked = True
            optPreprinted.Enabled = True
            optPreprinted.Checked = False
            optLaser.Enabled = True
            optLaser.Checked = False
            StrFormLink = "1095C"
            chkEfile.CheckState = CheckState.Unchecked
            UnchkCopies()
            chkD.Enabled = False
            optD.Enabled = False
            chkA.CheckState = CheckState.Unchecked
            CopySelectionForAca(True)
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
            chkSecondForm.Visible = False
            fraFormat.Enabled = False
            fra96Info.Visible = False
            fraYear.Visible = False
            fraCopy.Enabled = True
            DisplayPrintTotalBox()
            EnableAlignment(True)
            FormatAca(True)
            BasicCopies()
            optA.Checked = True
            ' As in the other ACA handlers, optA's handler is forced to run even if optA was
            ' already checked.
            optA_CheckedChanged(eventSender, eventArgs)
            fraPage1094C.Visible = False
            chkContinuation.Text = "Continuation Form (Part III)"
        End If
    End Sub
#End Region
End Class
