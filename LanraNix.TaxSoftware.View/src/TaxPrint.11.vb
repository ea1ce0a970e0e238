' A print screen where the user picks a payer company and an IRS form type, then sets which
' buttons, frames and copy labels are usable for that choice. The Load handler binds the payer,
' form and sort lists, applies any payer and form preselected by the MDI host, and calls the
' payer-changed handler directly. Activated runs every time the form gains focus: it turns the
' checked option button into both the StrFormLink code and the cboTaxForm description, then
' recomputes control states. Closing disposes helper pop-up forms and removes the temporary PDF,
' and FormClosed clears StrFormLink.
Imports System.Runtime.InteropServices
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms


Partial Friend Class TaxPrint
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Later steps override earlier ones, so order matters: the payee-count block re-enables print
	''' and preview after the payer block, the count check can disable print again, and a visible
	''' lblMessage disables print last.
	''' </summary>
	Private Sub frmTaxPrint_Activated(eventSender As System.Object, eventArgs As System.EventArgs) Handles Me.Activated
		' This view-model instance is only used here for display strings: the payer and tax-form
		' placeholders and the copy captions.
		Dim objPrintVm As New PrintTaxForms
		
		' Each option is tested on its own, so if several were checked the last one in this
		' sequence would set both StrFormLink and the combo text.
		If optW2.Checked Then
			StrFormLink = "W2"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2)
		End If
		If optW2C.Checked Then
			StrFormLink = "W2C"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2c)
		End If
		If optW3.Checked Then
			StrFormLink = "W3"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W3)
		End If
		If optW3C.Checked Then
			StrFormLink = "W3C"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W3C)
		End If
		If optW2G.Checked Then
			StrFormLink = "W2G"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2g)
		End If
		
		If opt99A.Checked Then
			StrFormLink = "1099A"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099a)
		End If
		If opt99B.Checked Then
			StrFormLink = "1099B"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099b)
		End If
		If opt99C.Checked Then
			StrFormLink = "1099C"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099c)
		End If
		If opt99CAP.Checked Then
			StrFormLink = "1099CAP"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099cap)
		End If
		If opt99DIV.Checked Then
			StrFormLink = "1099DIV"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099div)
		End If
		If opt99G.Checked Then
			StrFormLink = "1099G"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099g)
		End If
		If opt99INT.Checked Then
			StrFormLink = "1099INT"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099int)
		End If
		If opt99LTC.Checked Then
			StrFormLink = "1099LTC"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099ltc)
		End If
		If opt99MISC.Checked Then
			StrFormLink = "1099MISC"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099misc)
		End If
		If opt99MSA.Checked Then
			StrFormLink = "1099MSA"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099msa)
		End If
		If opt99OID.Checked Then
			StrFormLink = "1099OID"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099oid)
		End If
		If opt99PATR.Checked Then
			StrFormLink = "1099PATR"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099patr)
		End If
		If opt99Q.Checked Then
			StrFormLink = "1099Q"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099q)
		End If
		If opt99R.Checked Then
			StrFormLink = "1099R"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099r)
		End If
		If opt99S.Checked Then
			StrFormLink = "1099S"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099s)
		End If
		
		If opt98.Checked Then
			StrFormLink = "1098"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1098)
		End If
		If opt98E.Checked Then
			StrFormLink = "1098E"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1098e)
		End If
		If opt98T.Checked Then
			StrFormLink = "1098T"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1098t)
		End If
		
		If opt3921.Checked Then
			StrFormLink = "3921"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._3921)
		End If
		If opt3922.Checked Then
			StrFormLink = "3922"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._3922)
		End If
		
		If opt5498.Checked Then
			StrFormLink = "5498"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._5498)
		End If
		If opt5498ESA.Checked Then
			StrFormLink = "5498ESA"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._5498esa)
		End If
		If opt5498MSA.Checked Then
			StrFormLink = "5498MSA"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._5498msa)
		End If
		
		If opt1095B.Checked Then
			StrFormLink = "1095B"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095B)
		End If
		
		If opt1094B.Checked Then
			StrFormLink = "1094B"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094B)
		End If
		
		If opt1095C.Checked Then
			StrFormLink = "1095C"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095C)
		End If
		
		If opt1094C.Checked Then
			StrFormLink = "1094C"
			cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094C)
		End If

		' A payer counts as unselected when the text is empty, equals the view-model placeholder,
		' or equals the literal "Select Company".
		If cboPayer.Text = "" Or cboPayer.Text = objPrintVm.SelectPayer Or cboPayer.Text = "Select Company" Then
			cmdPreview.Enabled = False
			cmdPrint.Enabled = False
			txtCompList.Visible = False
			txtCompID.Text = ""
			EnableFrames(False)
		Else
			cmdPreview.Enabled = True
			cmdPrint.Enabled = True
			txtCompList.Text = cboPayer.Text
			txtCompList.Visible = True
			' This needs cboPayer to have a selected item, because ToString is called on
			' SelectedValue.
			txtCompID.Text = cboPayer.SelectedValue.ToString

			' For 1094B, 1094C, 1095B and 1095C, EnableFrames is not called, so the frames keep
			' whatever state they already had.
			If cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1095B) AndAlso cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1095C) AndAlso cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1094B) AndAlso cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1094C) Then
				EnableFrames(True)
			End If
		End If

		' This test and the next one are complements, so exactly one applies. For example, with no
		' payer but three entries in lstPayees, preview ends up enabled.
		If lstPayees.Items.Count = 0 AndAlso lstPrinted.Items.Count = 0 Then
			cmdSelectAll.Enabled = False
			cmdUp.Enabled = False
			cmdDown.Enabled = False
			cmdPrint.Enabled = False
			cmdPreview.Enabled = False
		End If

		If (lstPayees.Items.Count <> 0 OrElse lstPrinted.Items.Count <> 0) Then
			cmdSelectAll.Enabled = True
			cmdUp.Enabled = True
			cmdDown.Enabled = True
			cmdPrint.Enabled = True
			cmdPreview.Enabled = True
		End If

		' Here printing is allowed only when txtCount and txtPrinted hold identical text. This is
		' a string comparison, so "5" and "05" do not match.
		If (opt1096.CheckState = CheckState.Checked AndAlso fra96Info.Visible = True) OrElse ((optW3.Checked OrElse optW3C.Checked)) Then
			If txtCount.Text <> txtPrinted.Text Then
				cmdPrint.Enabled = False
			ElseIf txtCount.Text = txtPrinted.Text Then
				cmdPrint.Enabled = True
			End If
		ElseIf (opt1096.CheckState = CheckState.Unchecked AndAlso fra96Info.Visible = False) OrElse ((optW3.Checked = False OrElse optW3C.Checked = False)) Then
			cmdPrint.Enabled = True
		End If

		' For 1094 forms the 1096 option is cleared and locked.
		If opt1094B.Checked OrElse opt1094C.Checked Then
			opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked
			opt1096.Enabled = False
		End If

		' These four forms get fixed copy captions and have chkA unchecked. All other forms take
		' their captions from the view-model.
		If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095B) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1095C) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094B) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094C) Then
			fraFormat.Enabled = False
			chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
			chkA.Text = "IRS Copy"
			chkB.Text = "Employee Copy"
			chkC.Text = "Employer Copy"
		Else
			fraFormat.Enabled = True
			chkA.Text = objPrintVm.CopyA
			chkB.Text = objPrintVm.CopyB
			chkC.Text = objPrintVm.CopyC
		End If

		'disabling print button when message is displayed - no company and no payees
		If lblMessage.Visible = True Then
			cmdPrint.Enabled = False
		End If

		DisplayFormAlignment()
		CalculateTwip()

		' txtCompList is only filled when a payer is chosen. When it is still empty, both
		' placeholders are shown, replacing the form description set above.
		If txtCompList.Text = "" Then
			txtCompList.Text = objPrintVm.SelectPayer
			txtCompList.Visible = True
			cboTaxForm.Text = objPrintVm.SelectTaxForm
		End If

		'truncates the ssn
		If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099misc) Then
			TruncateSsn(True)
		End If
		'nsoft-1116
		ResetButton1094()

	End Sub

	''' <summary>
	''' Each data source is cleared before the lists are refilled. The alignment combos are filled
	''' before their SelectedIndex is set further down.
	''' </summary>
	Private Sub frmTaxPrint_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load

		Me.MdiParent = MdiHost
		Me.BringToFront()
		Me.Top = 0
		Me.Left = 0

		cboPayer.DataSource = Nothing
		lstPayees.DataSource = Nothing
		lstPrinted.DataSource = Nothing

		CompanyList()

		GetTaxFormList()
		_vm.FormAlignmentList()

		LineUpDown()
		ColumnLeftRight()
		LineUpDownBottomForm()

		'fill out screen with data selected in the MDI form, so user is not making
		'multiple screen changes to do the selection on this screen

		If _formType IsNot Nothing Then
			' FindString returns -1 when no item starts with the name, which clears the selection.
			' Text is then assigned anyway.
			cboPayer.SelectedIndex = cboPayer.FindString(_currFilerVm.EntityName1)
			cboPayer.Text = _currFilerVm.EntityName1

			cboTaxForm.SelectedIndex = cboTaxForm.FindString(_formType)
			cboTaxForm.Text = _formType
		End If


		cboSort.Items.Add(SortingText)
		cboSort.Items.Add("First Name")
		cboSort.Items.Add("Last Name")

		' "Company Name" is offered as a sort option only when TaxSoftware does not contain "ACA".
		If Not _currMdiHostVm.TaxSoftware.Contains("ACA") Then
			cboSort.Items.Add("Company Name")
		End If


		' The combo is bound to enum description pairs, showing each Value and returning its Key.
		cboMethod.DataSource = EnumUtil.GetListEnumDescriptions(Of FilingMethodType)()
		cboMethod.DisplayMember = "Value"
		cboMethod.ValueMember = "Key"

		_bList1 = True
		_bList2 = False

		If Trim(cboPayer.Text = "") Then
			lblAnalysis.Text = ""
			cmdPreview.Enabled = False
			cmdPrint.Enabled = False
			cmdTestPrint.Visible = False
			fraAlign.Visible = False
			fraPayees.Visible = False
		End If
		' The handler is called directly so that controls depending on the payer refresh even when
		' no selection-change event fired during load.
		cboPayer_SelectedIndexChanged(cboPayer, New System.EventArgs())

		chkSecondForm.Visible = False

		' The three alignment combos start at index 4. Each must therefore already hold at least
		' five items, or the assignment throws ArgumentOutOfRangeException.
		cboLineUpDown.SelectedIndex = 4

		cboForm2Alignment.SelectedIndex = 4


		cboLeftRight.SelectedIndex = 4

		Display2NdFormAlign()

		DisplayFormAlignment()

		' This check uses Contains for "Select Company", whereas the Activated handler uses an
		' exact match.
		If cboPayer.Text = "" Or cboPayer.Text = _vm.SelectPayer Or cboPayer.Text.Contains("Select Company") Then
			EnableFrames(False)
		Else
			EnableFrames(True)
			CheckDisplayTestPrint()
		End If

	End Sub

	''' <summary>
	''' Both branches set Cancel to False, so closing always proceeds after the pop-ups and the
	''' temporary PDF are cleaned up.
	''' </summary>
	Private Sub frmTaxPrint_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		Dim Cancel As Boolean

		ClosePopupMessage()
		CloseTutorial()

		_vm.RemoveTempPdf()
		If eventArgs.CloseReason = System.Windows.Forms.CloseReason.None Then
			Cancel = False
		Else
			Cancel = False
		End If
		eventArgs.Cancel = Cancel
	End Sub

	Private Sub ClosePopupMessage()

		' Exit For follows Dispose because disposing a form changes Application.OpenForms, and
		' continuing the enumeration would throw. Only the first form with a matching name is
		' disposed.
		For Each frm As Form In Application.OpenForms
			If frm.Name.Equals("RollOverMsg") Then
				frm.Dispose()
				Exit For
			End If
		Next

		For Each frm As Form In Application.OpenForms
			If frm.Name.Equals("EfileMsg") Then
				frm.Dispose()
				Exit For
			End If
		Next

	End Sub

	Private Sub CloseTutorial()
		For Each frm As Form In Application.OpenForms
			If frm.Name.Equals("TutorialOnScreen") Then
				frm.Dispose()
				Exit For
			End If
		Next
	End Sub

	Private Sub For_Terminate_Renamed()
		cboPayer.Text = ""
	End Sub
	Private Sub frmTaxPrint_FormClosed(eventSender As Object, eventArgs As FormClosedEventArgs) Handles Me.FormClosed
		' Clearing StrFormLink here means the form code is not left set after the window closes.
		StrFormLink = ""
	End Sub
	
	''' <summary>
	''' Although strLink is passed ByRef, it is only read, so the caller's variable is never
	''' changed.
	''' </summary>
	Public Sub SetLink(ByRef strLink As String)
		StrFormLink = strLink
	End Sub

End Class
