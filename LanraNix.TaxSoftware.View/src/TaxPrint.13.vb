' Handles the option buttons on the print form that choose which form family is printed and how
' many forms fit on a page. Each form handler clears the shared boolean form flags through
' ResetTaxBoolean, sets its own flag, turns off the other families' options, rebuilds the copy
' check boxes according to opt1096, stores a form code in StrFormLink, and then re-runs the payer
' selection so dependent lists refresh. The opt1096 handler reads StrFormLink to refuse the
' summary option, and reads the flags to replay the matching form handler when the option is
' cleared, so flags, StrFormLink and the checked option must stay in step. The layout handlers
' (2-up, 3-up, 4 horizontal, 4 vertical) recompute positioning and alignment whenever a layout
' becomes checked.
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports LanraNix.TaxSoftware.EfileService
Imports LanraNix.TaxSoftware.ViewModel

Partial Friend Class TaxPrint
	Inherits System.Windows.Forms.Form
#Region "Form Events"
	''' <summary>
	''' Runs on both checking and unchecking. It is refused when no form code is stored or the
	''' stored code is W2, W3, W2C or W3C. Otherwise it first applies the summary layout, then
	''' either restores the per-form layout (unchecked) or keeps the summary layout (checked), and
	''' finally refreshes payer, totals, alignment and twip values for whichever state results.
	''' </summary>
	Private Sub opt1096_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt1096.CheckStateChanged
		If StrFormLink = vbNullString OrElse StrFormLink = "W2" OrElse StrFormLink = "W3" OrElse StrFormLink = "W2C" OrElse StrFormLink = "W3C" Then
			' Forcing the state back to 0 (Unchecked) raises this event again, but the same test
			' lands here, the state no longer changes, and the recursion stops.
			opt1096.CheckState = 0
		Else
			' This setup runs before the state test, so unchecking also passes through the summary
			' layout first; the branch below then re-enables 3-up and copies and replays the form
			' handler.
			cmdSelectAll.Text = _vm.SelectAllRecipients
			OffW2()
			Frm1099Format()
			opt2Up.Enabled = False
			opt3Up.Enabled = False
			EnabledCopies(False)
			BonusMisc(False)
			TruncateSsn(False)
			chkA.Enabled = True
			optA.Enabled = True
			optA.Checked = True
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optPreprinted.Enabled = True
			optPreprinted.Checked = True
			' The recipient list is shown in both states, with the sort label visible and the sort
			' combo hidden.
			DiplayRecipientList(True)
			lbSort.Visible = True
			cboSort.Visible = False

			' When unchecked, the form handler whose flag is set is called directly to rebuild its
			' copies and layout. Each handler sets its own flag only after ResetTaxBoolean, so the
			' flag left by the last selected form decides which handler is replayed.
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				fra96Info.Visible = False
				opt3Up.Enabled = True
				Frm1099Format()
				EnabledCopies(True)

                ' The option itself is passed as sender because each handler tests
                ' eventSender.Checked; the replay only redoes the setup if that form's option is
                ' still selected. For example, with _b1098 set and opt98 checked,
                ' opt98_CheckedChanged runs again and re-selects 2-up.
                If _b1098 Then _
                opt98_CheckedChanged(opt98, New EventArgs())

                If _b1098E Then _
                opt98E_CheckedChanged(opt98E, New EventArgs())

                If _b1098T Then _
                opt98T_CheckedChanged(opt98T, New EventArgs())

                If _b1099A Then _
                opt99A_CheckedChanged(opt99A, New EventArgs())

                If _b1099B Then _
                opt99B_CheckedChanged(opt99B, New EventArgs())

                If _b1099C Then _
                opt99C_CheckedChanged(opt99C, New EventArgs())

                If _b1099Cap Then _
                opt99CAP_CheckedChanged(opt99CAP, New EventArgs())

                If _b1099Div Then _
                opt99DIV_CheckedChanged(opt99DIV, New EventArgs())

                If _b1099G Then _
                opt99G_CheckedChanged(opt99G, New EventArgs())

                If _b1099Int Then _
                opt99INT_CheckedChanged(opt99INT, New EventArgs())

                If _b1099Ltc Then _
                opt99LTC_CheckedChanged(opt99LTC, New EventArgs())

                If _b1099Misc Then _
                opt99MISC_CheckedChanged(opt99MISC, New EventArgs())

                If _b1099Msa Then _
                opt99MSA_CheckedChanged(opt99MSA, New EventArgs())

                If _b1099Oid Then _
                opt99OID_CheckedChanged(opt99OID, New EventArgs())

                If _b1099Patr Then _
                opt99PATR_CheckedChanged(opt99PATR, New EventArgs())

                If _b1099Q Then _
                opt99Q_CheckedChanged(opt99Q, New EventArgs())

                If _b1099R Then _
                opt99R_CheckedChanged(opt99R, New EventArgs())

                If _b1099S Then _
                opt99S_CheckedChanged(opt99S, New EventArgs())

                If _b3921 Then _
                opt3921_CheckedChanged(opt3921, New EventArgs())

                If _b3922 Then _
                opt3922_CheckedChanged(opt3922, New EventArgs())

                If _b5498 Then _
                opt5498_CheckedChanged(opt5498, New EventArgs())

                If _b5498Esa Then _
                opt5498ESA_CheckedChanged(opt5498ESA, New EventArgs())

                If _b5498Msa Then _
                opt5498MSA_CheckedChanged(opt5498MSA, New EventArgs())

                If _bW2G Then _
                optW2G_CheckedChanged(optW2G, New EventArgs())

            Else
				' While checked, the message appears only for the miscellaneous form when cbNEC
				' has an entry above index 0 selected; it is informational and changes no state.
				If _b1099Misc Then
					If cbNEC.SelectedIndex > 0 Then
						MsgBox("Please select the recipient(s) for whom you want to view/print the 1096 form.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "1096 Printing")
					End If
				End If
			End If

			' Both states end here. The payer refresh uses cboPayer_SelectedIndexChanged, while
			' the form handlers use cboPayer_SelectedValueChanged.
			chkSecondForm.Visible = False
			cboPayer_SelectedIndexChanged(cboPayer, New EventArgs())
			DisplayPrintTotalBox()
			FormatAca(False)
			fraPage1094C.Visible = False
			DisplayFormAlignment()
			CalculateTwip()

			' The corrected caption is applied only when the summary option ends up checked and
			' chkCorrected is checked; nothing here restores the caption in the other cases.
			If opt1096.Checked = True AndAlso chkCorrected.Checked = True Then
				fra96Info.Text = Corrected1096Frame
			End If
		End If

    End Sub

	''' <summary>
	''' CheckedChanged fires for the option losing its check as well as for the one gaining it, so
	''' the work runs only for the newly checked layout. Unlike the 3-up and 4-up handlers, this one
	''' always enables alignment, even for W2, and does not refresh the print total box.
	''' </summary>
	Private Sub opt2Up_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt2Up.CheckedChanged
		If eventSender.Checked Then
			CalculateTwip()

			Print2NdForm()

			EnableAlignment(True)
			W2MultiFormFormat()

        End If
    End Sub

	''' <summary>
	''' Form handler pattern used by every handler below: reset flags, set the form's flag, set
	''' copies, truncation and the other families' options, pick a layout, default copy A and
	''' preprinted paper, store the form code, set e-file, then refresh the payer and hide the ACA
	''' page frame. For this form the SSN is not truncated, e-file is cleared, and copy D stays as
	''' it was.
	''' </summary>
	Private Sub opt3921_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt3921.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			' The flag must be set after ResetTaxBoolean; the reverse order would leave every flag
			' false, and opt1096 could then not replay this handler.
			_b3921 = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(False)
			Off1099()
			OffW2()
			Frm1099Format()
			' When the summary option is unchecked, copies are cleared, the basic set is applied
			' and 3-up is forced. When it is checked, copies are only cleared, because the summary
			' layout has them disabled. An Indeterminate state matches neither branch and leaves
			' the copies unchanged.
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
				opt3Up.Enabled = True
				' Setting Checked raises opt3Up_CheckedChanged here, so twips, alignment and
				' totals are recomputed before the rest of this handler runs.
				opt3Up.Checked = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			' This code is what opt1096_CheckStateChanged tests, so it has to change together with
			' the selected option.
			StrFormLink = "3921"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' The payer refresh comes after StrFormLink and the flag are set, so it sees the new
            ' form.
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' Same as the 3921 handler, except that copy D is disabled in both its check box and its
	''' option.
	''' </summary>
	Private Sub opt3922_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt3922.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b3922 = True

			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(False)
			Off1099()
			OffW2()
			Frm1099Format()
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
				opt3Up.Enabled = True
				opt3Up.Checked = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "3922"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' For W2 the second-form alignment combo is disabled; for all other forms the whole alignment
	''' group is enabled. The print total box is then refreshed for the new layout.
	''' </summary>
	Private Sub opt3Up_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt3Up.CheckedChanged
		If eventSender.Checked Then
			CalculateTwip()
			Print2NdForm()
			If optW2.Checked = True Then
				cboForm2Alignment.Enabled = False
			Else
				EnableAlignment(True)
			End If
			W2MultiFormFormat()
			DisplayPrintTotalBox()
        End If
    End Sub

	''' <summary>
	''' Four-across layout; the steps are identical to the 3-up handler, including the W2 exception
	''' for second-form alignment.
	''' </summary>
	Private Sub opt4Horiz_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt4Horiz.CheckedChanged
		If eventSender.Checked Then
			CalculateTwip()
			Print2NdForm()
			If optW2.Checked = True Then
				cboForm2Alignment.Enabled = False
			Else
				EnableAlignment(True)
			End If
			W2MultiFormFormat()
			DisplayPrintTotalBox()
        End If
    End Sub

	''' <summary>
	''' Four-down layout; the steps are identical to the 3-up handler, including the W2 exception
	''' for second-form alignment.
	''' </summary>
	Private Sub opt4Vert_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt4Vert.CheckedChanged
		If eventSender.Checked Then
			CalculateTwip()
			Print2NdForm()
			If optW2.Checked = True Then
				cboForm2Alignment.Enabled = False
			Else
				EnableAlignment(True)
			End If
			W2MultiFormFormat()
			DisplayPrintTotalBox()
        End If
    End Sub

	''' <summary>
	''' Truncates the SSN and, when the summary option is off, allows only 2-up. Setting
	''' opt2Up.Checked raises its handler, which recomputes the layout. The second-form check box is
	''' hidden afterwards.
	''' </summary>
	Private Sub opt5498_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt5498.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b5498 = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off1099()
			OffW2()
			Frm1099Format()
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
				' 3-up is disabled before 2-up is checked, so the user cannot switch this form to
				' three per page.
				opt3Up.Enabled = False
				opt2Up.Enabled = True
				opt2Up.Checked = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "5498"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			chkSecondForm.Visible = False
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' Same pattern as the 5498 handler, but with 3-up as the layout and the second-form check box
	''' left as it is.
	''' </summary>
	Private Sub opt5498ESA_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt5498ESA.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b5498Esa = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off1099()
			OffW2()
			Frm1099Format()
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
				opt3Up.Enabled = True
				opt3Up.Checked = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "5498ESA"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' Same as the 5498ESA handler apart from the flag and the stored form code.
	''' </summary>
	Private Sub opt5498MSA_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt5498MSA.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b5498Msa = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off1099()
			OffW2()
			Frm1099Format()
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
				opt3Up.Enabled = True
				opt3Up.Checked = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "5498MSA"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' Here 2-up is chosen before the copy branch, so it is forced even while the summary option is
	''' checked, and that raises opt2Up_CheckedChanged in both states.
	''' </summary>
	Private Sub opt98_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt98.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b1098 = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off1099()
			OffW2()
			Frm1099Format()
			' With 3-up disabled and 2-up checked, the opt1096 replay keeps this form on two per
			' page.
			opt3Up.Enabled = False
			opt2Up.Enabled = True
			opt2Up.Checked = True
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "1098"
			' E-file is checked for this form. Among the handlers here, only the 1098, 1098T,
			' 1099B, 1099C, 1099DIV and 1099INT handlers check it; the others clear it.
			chkEfile.CheckState = System.Windows.Forms.CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			chkSecondForm.Visible = False
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' Uses 3-up when the summary option is off, disables copy D and clears e-file.
	''' </summary>
	Private Sub opt98E_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt98E.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b1098E = True
            '***** ADDED 2/9/2006
            '*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
            ResetTaxBoolean()
            _b1098E = True
            '************************
            EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off1099()
			OffW2()
			Frm1099Format()
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
				opt3Up.Enabled = True
				opt3Up.Checked = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "1098E"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' Same layout and copy rules as the 1098E handler, but e-file is checked.
	''' </summary>
	Private Sub opt98T_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt98T.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b1098T = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off1099()
			OffW2()
			Frm1099Format()
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
				opt3Up.Enabled = True
				opt3Up.Checked = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "1098T"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' Handlers from here on call Off98 in place of Off1099. The rest matches the 3-up pattern:
	''' copy D disabled and e-file cleared.
	''' </summary>
	Private Sub opt99A_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99A.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b1099A = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off98()
			OffW2()
			Frm1099Format()
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
				opt3Up.Enabled = True
				opt3Up.Checked = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "1099A"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' Like the 1098 handler, it forces 2-up before the copy branch, checks e-file and hides the
	''' second-form check box.
	''' </summary>
	Private Sub opt99B_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99B.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b1099B = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off98()
			OffW2()
			Frm1099Format()
			opt3Up.Enabled = False
			opt2Up.Enabled = True
			opt2Up.Checked = True
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "1099B"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			chkSecondForm.Visible = False
			FormatAca(False)
			fraPage1094C.Visible = False
		End If

	End Sub

	''' <summary>
	''' Uses 3-up when the summary option is off, disables copy D and checks e-file.
	''' </summary>
	Private Sub opt99C_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99C.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b1099C = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off98()
			OffW2()
			Frm1099Format()
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
				opt3Up.Enabled = True
				opt3Up.Checked = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "1099C"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' Uses 3-up when the summary option is off, disables copy D and clears e-file.
	''' </summary>
	Private Sub opt99CAP_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99CAP.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b1099Cap = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off98()
			OffW2()
			Frm1099Format()
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
				opt3Up.Enabled = True
				opt3Up.Checked = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "1099CAP"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' Forces 2-up in both summary states, as the 1099B handler does, then checks e-file and hides
	''' the second-form check box.
	''' </summary>
	Private Sub opt99DIV_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99DIV.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b1099Div = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off98()
			OffW2()
			Frm1099Format()
			opt3Up.Enabled = False
			opt2Up.Enabled = True
			opt2Up.Checked = True
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "1099DIV"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			chkSecondForm.Visible = False
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' Uses 3-up when the summary option is off, disables copy D and clears e-file.
	''' </summary>
	Private Sub opt99G_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99G.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b1099G = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off98()
			OffW2()
			Frm1099Format()
			If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				UnchkCopies()
				BasicCopies()
				opt3Up.Enabled = True
				opt3Up.Checked = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
			End If
			chkD.Enabled = False
			optD.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Checked
			optA.Checked = True
			optPreprinted.Checked = True

			StrFormLink = "1099G"
			chkEfile.CheckState = System.Windows.Forms.CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
			FormatAca(False)
			fraPage1094C.Visible = False
		End If
	End Sub

	''' <summary>
	''' Unlike the DIV and B handlers, this one moves to 2-up only when the summary option is off;
	''' when it is checked, the layout left by the summary setup stays.
	''' </summary>
	Private Sub opt99INT_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99INT.CheckedChanged
		If eventSender.Checked Then
			'***** ADDED 2/9/2006
			'*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
			ResetTaxBoolean()
			_b1099Int = True
			'************************
			EnabledCopies(True)
			BonusMisc(False)
			TruncateSsn(True)
			Off98()
			OffW2()
			Frm1099Format()
			'** TP0448 **
            If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                UnchkCopies()
                BasicCopies()
				opt3Up.Enabled = False
				opt2Up.Enabled = True
				opt2Up.Checked = True
			ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
				UnchkCopies()
            End If

            chkD.Enabled = False
            optD.Enabled = False
            chkA.CheckState = System.Windows.Forms.CheckState.Checked
            optA.Checked = True
            optPreprinted.Checked = True

            StrFormLink = "1099INT"
            ' E-file is checked, the second-form check box is hidden, and the payer refresh runs
            ' after the form code is stored.
            chkEfile.CheckState = System.Windows.Forms.CheckState.Checked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
            chkSecondForm.Visible = False
            FormatAca(False)
            fraPage1094C.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Uses 3-up when the summary option is off and leaves copy D enabled. It clears e-file and
    ''' hides the second-form check box.
    ''' </summary>
    Private Sub opt99LTC_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles opt99LTC.CheckedChanged
        If eventSender.Checked Then
            '***** ADDED 2/9/2006
            '*** RESET ALL THE BOOLEAN FLAGS TO FALSE ***
            ResetTaxBoolean()
            _b1099Ltc = True
            '************************
            EnabledCopies(True)
            BonusMisc(False)
            TruncateSsn(True)
            Off98()
            OffW2()
            Frm1099Format()
            If opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                UnchkCopies()
                BasicCopies()
                opt3Up.Enabled = True
                opt3Up.Checked = True
            ElseIf opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
                UnchkCopies()
            End If
            chkA.CheckState = System.Windows.Forms.CheckState.Checked
            optA.Checked = True
            optPreprinted.Checked = True

            StrFormLink = "1099LTC"
            chkEfile.CheckState = System.Windows.Forms.CheckState.Unchecked
            cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
            chkSecondForm.Visible = False
            FormatAca(False)
            fraPage1094C.Visible = False

        End If

    End Sub

#End Region
End Class
