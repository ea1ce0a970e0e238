' Handles the tax-form print dialog: it keeps the copy, layout and instruction check boxes
' consistent, fills the transmittal totals and year/state combos from the print data tables, and
' builds the preview request. As boxes change, W2OtherFormats and the visibility rules keep the
' copy choices valid. btCallView_Click then turns the selected payees into "id + ten spaces +
' suffix" entries in lstSSN, adds "99999" sentinel entries for totals or void slots, validates the
' options and hands off to cmdPreview_Click. The Reset routines clear combos before the Fill/Load
' routines rebind them to the PrintTax* tables.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms


Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    Private Sub opt2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles opt2.CheckedChanged
        ' sender is used late-bound, so this assumes the event only comes from a control with a
        ' Checked property. Selecting opt2 forces copy 2 on and hides and clears the totals box,
        ' so no totals entry is added for this layout; clearing opt2 clears copy 2.
        If sender.Checked Then
            Me.chk2.CheckState = CheckState.Checked
            chkTotal.Visible = False
            chkTotal.CheckState = CheckState.Unchecked
        Else
            Me.chk2.CheckState = CheckState.Unchecked
        End If

    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        Dim myhelpfile As String
        ' AcaBasic and Accubooks each have their own help file, and every other SoftwareVersion
        ' falls back to HelpfileTfp; all three are resolved relative to the application's
        ' directory and opened at PrintHelpTopic.
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.AcaBasic Then
            myhelpfile = _currMdiHostVm.HelpFileAca
        ElseIf _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Accubooks Then
            myhelpfile = _currMdiHostVm.Helpfile
        Else
            myhelpfile = _currMdiHostVm.HelpfileTfp
        End If
        Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\" & myhelpfile, HelpNavigator.Topic, _currMdiHostVm.PrintHelpTopic)
    End Sub

    Private Sub chkPrintInstructions_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkPrintInstructions.CheckStateChanged
        ' Printing instructions cannot be combined with a totals form, a second form or a
        ' recipient selection, so checking it clears all of these; unchecking it restores nothing.
        If chkPrintInstructions.CheckState = CheckState.Checked Then
            chkTotal.CheckState = CheckState.Unchecked
            chkSecondForm.CheckState = CheckState.Unchecked
            lstPayees.SelectedIndex = -1
            lstPrinted.SelectedIndex = -1
            lstPayees.Refresh()
            lstPrinted.Refresh()
        End If
    End Sub

    Private Sub chk2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk2.CheckedChanged
        ' Raised whenever copy 2 changes, including when W2OtherFormats sets it, so the multi-up
        ' W-2 rule is enforced again after each change.
        W2OtherFormats()
    End Sub

    Private Sub chkB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkB.CheckedChanged
        ' W2OtherFormats runs first, so any copies it forces on are in place before the
        ' instruction-box visibility below is worked out.
        W2OtherFormats()

        ' The instructions option exists only for laser output; with pre-printed forms it is
        ' hidden and unchecked so a stale check cannot reach btCallView_Click.
        If optLaser.Checked = False Then
            chkPrintInstructions.Visible = False
            chkPrintInstructions.CheckState = CheckState.Unchecked

        End If
        If optLaser.Checked = True Then
            ' Copy B shows the instructions box for any form except 1041b and turns copy B2 off.
            ' Otherwise only copy C with 1094C, W-2 or 1041b keeps it visible; every other case
            ' hides and unchecks it.
            If chkB.CheckState = CheckState.Checked And cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType._1041b) Then
                chkPrintInstructions.Visible = True
                chkB2.CheckState = CheckState.Unchecked
            Else
                If chkC.CheckState = CheckState.Checked Then
                    If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094C) Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2) Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1041b) Then
                        Me.chkPrintInstructions.Visible = True
                    Else
                        chkPrintInstructions.Visible = False
                        chkPrintInstructions.CheckState = CheckState.Unchecked
                    End If
                Else
                    chkPrintInstructions.Visible = False
                    chkPrintInstructions.CheckState = CheckState.Unchecked
                End If
            End If
        End If

    End Sub
    Private Sub W2OtherFormats()
        ' Applies only to W-2 without copy A. For example, choosing 4-up vertical with copy A off
        ' checks B, C and 2. Setting these raises their own CheckedChanged handlers, which call
        ' back in here; the values are already set by then, so no further change events follow.
        If optW2.Checked AndAlso chkA.Checked = False Then
            'Format 4 copies if 3 copies is requested
            If Me.opt3Up.Checked OrElse _
                Me.opt4Horiz.Checked OrElse _
                Me.opt4Vert.Checked Then
                chkA.Checked = False
                chkB.Checked = True
                chkC.Checked = True
                chk2.Checked = True
            End If
        End If
    End Sub

    Private Sub ResetTaxDatatransmittal()
        ' Blanks the transmittal totals before FillTaxData1096 or FillTaxDataW3 runs. Those
        ' routines leave a field untouched when its column is DBNull, so without this reset an old
        ' value could remain on screen.
        txtCount.Text = ""
        txtAmt.Text = ""
        txtFedTax.Text = ""
        ' DataSource is cleared before Items.Clear because a bound ComboBox does not allow its
        ' Items collection to be changed.
        cboState.DataSource = Nothing
        cboState.Items.Clear()
        fra96Info.Visible = True
        ' The frame caption follows the chosen form: W-3 uses TitleW3 and every other form uses
        ' the 1096 title.
        If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W3) Then
            fra96Info.Text = _vm.TitleW3
        Else
            fra96Info.Text = _vm.Title1096
        End If
    End Sub
    Private Sub ResetTaxDataTransmittal3C()
        ' Clears the W-3C correction labels and unbinds both W-3C combos, in the same order as the
        ' reset above, so LoadW3CYear and LoadStatesW3C can bind fresh tables.
        lblStateCorrect.Text = String.Empty
        lblStateIdCorrect.Text = String.Empty
        lblStateReported.Text = String.Empty
        lblStateIdReported.Text = String.Empty
        cboYear.DataSource = Nothing
        cboYear.Items.Clear()
        cboState3C.DataSource = Nothing
        cboState3C.Items.Clear()
    End Sub
    ''' <summary>
    ''' Returns a boxed 0 for DBNull and the value unchanged otherwise, so the late-bound additions
    ''' in FillTaxData1096 never operate on DBNull.
    ''' </summary>
    Private Shared Function NullToZero(ByVal value As Object) As Object
        If IsDBNull(value) Then Return 0
        Return value
    End Function
    Private Sub FillTaxData1096()
        Dim intTotalCount, intTotalPrinted As Integer
        Dim curTotalAmount, curTotalTax As Decimal

        If PrintTax1096.DtTax.Rows.Count > 0 Then
            ' With two or more rows, only rows 0 and 1 are summed, e.g. form counts 5 and 3 give
            ' 8. A DBNull field counts as 0.
            If PrintTax1096.DtTax.Rows.Count > 1 Then
                intTotalCount = NullToZero(PrintTax1096.DtTax.Rows(0)("TotalFormCount")) + NullToZero(PrintTax1096.DtTax.Rows(1)("TotalFormCount"))
                intTotalPrinted = NullToZero(PrintTax1096.DtTax.Rows(0)("TotalPrinted")) + NullToZero(PrintTax1096.DtTax.Rows(1)("TotalPrinted"))
                curTotalTax = NullToZero(PrintTax1096.DtTax.Rows(0)("FederalTaxWithheld")) + NullToZero(PrintTax1096.DtTax.Rows(1)("FederalTaxWithheld"))
                curTotalAmount = NullToZero(PrintTax1096.DtTax.Rows(0)("TotalReportedAmount")) + NullToZero(PrintTax1096.DtTax.Rows(1)("TotalReportedAmount"))
            End If

            ' A single row is copied field by field, and a DBNull field leaves its total at the
            ' default of 0.
            If PrintTax1096.DtTax.Rows.Count = 1 Then
                If Not IsDBNull(PrintTax1096.DtTax.Rows(0)("TotalFormCount")) Then
                    intTotalCount = PrintTax1096.DtTax.Rows(0)("TotalFormCount")
                End If
                If Not IsDBNull(PrintTax1096.DtTax.Rows(0)("TotalPrinted")) Then
                    intTotalPrinted = PrintTax1096.DtTax.Rows(0)("TotalPrinted")
                End If
                If Not IsDBNull(PrintTax1096.DtTax.Rows(0)("FederalTaxWithheld")) Then
                    curTotalTax = PrintTax1096.DtTax.Rows(0)("FederalTaxWithheld")
                End If
                If Not IsDBNull(PrintTax1096.DtTax.Rows(0)("TotalReportedAmount")) Then
                    curTotalAmount = PrintTax1096.DtTax.Rows(0)("TotalReportedAmount")
                End If
            End If
            ' Amounts are formatted through GetNumEmpty after conversion to String, so a total of
            ' 0 is shown as "0.00" rather than left blank.
            txtCount.Text = intTotalCount
            txtAmt.Text = GetNumEmpty(curTotalAmount)
            txtFedTax.Text = GetNumEmpty(curTotalTax)
            txtPrinted.Text = intTotalPrinted
        Else
            txtCount.Text = String.Empty
            txtAmt.Text = String.Empty
            txtFedTax.Text = String.Empty
            txtPrinted.Text = lstPrinted.Items.Count
        End If

    End Sub
    Private Sub FillTaxDataW3()
        ' Only row 0 is read. A DBNull column leaves its text box as it was, so callers reset
        ' first. The printed count always comes from lstPrinted, not from the table.
        If PrintTaxW3.DtTax.Rows.Count > 0 Then
            If Not IsDBNull(PrintTaxW3.DtTax.Rows(0)("W2Num")) Then
                txtCount.Text = PrintTaxW3.DtTax.Rows(0)("W2Num").ToString
            End If
            If Not IsDBNull(PrintTaxW3.DtTax.Rows(0)("SumWages")) Then
                txtAmt.Text = GetNumEmpty(PrintTaxW3.DtTax.Rows(0)("SumWages").ToString)
            End If
            If Not IsDBNull(PrintTaxW3.DtTax.Rows(0)("SumFedIncomeTWH")) Then
                txtFedTax.Text = GetNumEmpty(PrintTaxW3.DtTax.Rows(0)("SumFedIncomeTWH").ToString)
            End If
            txtPrinted.Text = lstPrinted.Items.Count
        End If
    End Sub
    Private Sub LoadStatesW3()
        ' With an empty states table the combo is not rebound and keeps whatever it held before;
        ' ResetTaxDatatransmittal is what empties it.
        If PrintTaxW3.DtTaxStates.Rows.Count > 0 Then
            cboState.DataSource = PrintTaxW3.DtTaxStates
            cboState.DisplayMember = PrintTaxW3.DtTaxStates.Columns("StateCode").ToString
            cboState.ValueMember = PrintTaxW3.DtTaxStates.Columns("Id").ToString
        End If
    End Sub
    Private Sub LoadStatesW3C()
        ' _changeflag is False only while DataSource and the member names are assigned. Binding
        ' can raise selection events, and any handler running during that time sees it False.
        _changeflag = False
        If PrintTaxW3C.DtTaxStates.Rows.Count > 0 Then
            cboState3C.DataSource = PrintTaxW3C.DtTaxStates
            cboState3C.DisplayMember = PrintTaxW3C.DtTaxStates.Columns("StateCodeCorrect").ToString
            cboState3C.ValueMember = PrintTaxW3C.DtTaxStates.Columns("Id").ToString
        End If
        _changeflag = True
    End Sub
    Private Sub LoadW3CYear()
        Dim intc As Integer
        If PrintTaxW3C.DtYear.Rows.Count > 0 Then
            ' Here the member names are set before DataSource, so the first selection raised by
            ' binding already uses YearCorrected and Id.
            cboYear.DisplayMember = "YearCorrected"
            cboYear.ValueMember = "Id"
            cboYear.DataSource = PrintTaxW3C.DtYear
            ' The list is scanned for a row whose YearCorrected equals the software tax year; if
            ' one matches, that year is selected. With no match, the selection made by binding is
            ' kept.
            For intc = 0 To PrintTaxW3C.DtYear.Rows.Count - 1
                If PrintTaxW3C.DtYear.Rows(intc)("YearCorrected") = BaseVm.SoftwareTaxYear Then
                    cboYear.Text = BaseVm.SoftwareTaxYear
                End If
            Next
        End If
    End Sub
    Private Sub YearListW2C()
        ' Unlike LoadStatesW3, this clears the combo itself first, so an empty year table leaves
        ' an empty W-2C year list. btCallView_Click then rejects the preview.
        cboYearW2C.DataSource = Nothing
        cboYearW2C.Items.Clear()
        If PrintTaxW2C.DtTaxYear.Rows.Count > 0 Then
            cboYearW2C.DataSource = PrintTaxW2C.DtTaxYear
            cboYearW2C.DisplayMember = PrintTaxW2C.DtTaxYear.Columns("YearCorrected").ToString
            cboYearW2C.ValueMember = PrintTaxW2C.DtTaxYear.Columns("Id").ToString
        End If

    End Sub
    Private Function GetFillingMethod() As Integer
        ' Maps the method combo to a code: 1 for the e-file text, 0 for the paper text, and 2 for
        ' anything else, including an empty selection.
        Dim filingCode As Integer = 2
        If cboMethod.Text = _vm.EfileMethod Then
            filingCode = 1
        End If
        If cboMethod.Text = _vm.PaperMethod Then
            filingCode = 0
        End If
        Return filingCode
    End Function
    Private Shared Function GetNumEmpty(dbDataNum As String) As String
        ' Null or empty input gives "" so missing amounts show as blank. Other text is parsed with
        ' CDec and formatted with thousands separators and two decimals, e.g. "1234.5" becomes
        ' "1,234.50".
        If String.IsNullOrEmpty(dbDataNum) Then
            Return ""
        End If
        Return CDec(dbDataNum).ToString("#,###,###,##0.00")
    End Function
    Private Function CheckEfileShow() As Boolean
        Dim Src As String
        Dim retval As Boolean = False
        ' The e-file prompt is considered only when copy A is selected; any other copy choice
        ' returns False.
        If chkA.CheckState = CheckState.Checked Then

            ' The software is treated as ACA when its name contains "ACA Software" or starts with
            ' "ACA". ACA software shows the prompt for every form; other software shows it only
            ' for the forms listed below.
            If _currMdiHostVm.TaxSoftware.Contains("ACA Software") Then
                Src = "ACA"
            Else
                Src = _currMdiHostVm.TaxSoftware.Substring(0, 3)
            End If

            If Src = "ACA" Then
                retval = True
            ElseIf cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1042s) _
                OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099k) _
                OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099ltc) _
                OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099misc) _
                OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1099r) _
                OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._3921) _
                OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._5498) _
                OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._W2) _
                OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094B) _
                OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType._1094C) Then
                retval = True
            End If

        Else
            retval = False
        End If
        Return retval
    End Function

    Private Sub optPage2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPage2.CheckedChanged
        ResetButton1094()
    End Sub
    Private Sub optPage1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPage1.CheckedChanged
        ResetButton1094()
    End Sub
    Private Sub optPage3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPage3.CheckedChanged
        ResetButton1094()
    End Sub
    Private Sub btCallView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCallView.Click
        ' Any leftover temporary PDF is removed before a new preview is built.
        _vm.RemoveTempPdf()
        Dim dr As DialogResult
        If _currMdiHostVm.CheckEfilePopUp() Then
            If CheckEfileShow() Then
                Dim frmEfileEncourage As EfileEncourage
                frmEfileEncourage = New EfileEncourage
                frmEfileEncourage.Left = Me.Width + 1
                dr = frmEfileEncourage.ShowDialog()
            End If
        End If
        ' dr stays at its default None when the prompt is not shown, so only an OK result from the
        ' e-file dialog cancels the preview.
        If dr = Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        Dim strSSN, strValue As String
        Dim blank10 As String = New String(" "c, 10)

        ' A sort combo still showing its placeholder text is replaced with SortingText before the
        ' list is used.
        If cboSort.Text = _vm.SelectSortOption Then cboSort.Text = SortingText
        Me.lstSSN.Items.Clear()

        ' Printing instructions replaces the recipient preview: it clears both selections, prints
        ' the instructions, resets the box and the select-all caption, and then returns.
        If chkPrintInstructions.Checked Then
            lstPayees.ClearSelected()
            lstPrinted.ClearSelected()
            TaxFormInstructions()
            chkPrintInstructions.CheckState = CheckState.Unchecked
            cmdSelectAll.Text = _vm.SelectAllRecipients

            Exit Sub
        Else
            ' The year checks for W-2C and W-3C apply only when a company id is present.
            If txtCompID.Text <> "" Then
                If optW2C.Checked And Trim(cboYearW2C.Text) = "" Then
                    MsgBox("Please select the year to report W-2C tax.", MsgBoxStyle.Information, "Print Tax Form")
                    Exit Sub
                End If
                If optW3C.Checked And Trim(cboYear.Text) = "" Then
                    MsgBox("Please select the year to report W-3C tax.", MsgBoxStyle.Information, "Print Tax Form")
                    Exit Sub
                End If
            End If
        End If

        txtLink.Text = StrFormLink
        Me.lstSSN.Items.Clear()
        Dim pT = New PrintTaxForms

        ' Entries come from lstPayees when _bList1 is set, otherwise from lstPrinted when _bList2
        ' is set; with neither set, lstSSN stays empty.
        If _bList1 = True Then
            For Each curMaintvw As DataRowView In Me.lstPayees.SelectedItems
                Dim strPayeeId As String = curMaintvw(0).ToString
                ' Each entry is the row's first column, ten spaces, and the trimmed last two
                ' characters of its second column. A "99999" id marks a sentinel entry rather than
                ' a payee.
                strSSN = Trim(StringUtil.GetRight(curMaintvw(1).ToString, 2))
                strValue = strPayeeId & blank10 & strSSN
                Me.lstSSN.Items.Add(strValue)
            Next
            ' In the 2-up layout a totals entry is added only when the totals box is checked and
            ' none of W-2C, W-3, W-3C, 1096, 1095B/C or 1094B/C is selected.
            If opt2Up.Checked = True AndAlso optW2C.Checked = False AndAlso optW3.Checked = False AndAlso optW3C.Checked = False AndAlso opt1096.CheckState = CheckState.Unchecked AndAlso opt1095B.Checked = False AndAlso opt1095C.Checked = False AndAlso opt1094B.Checked = False AndAlso opt1094C.Checked = False Then
                If chkTotal.CheckState = CheckState.Checked Then
                    Me.lstSSN.Items.Add("99999" & blank10 & pT.ValueOfTransIdForTotals)
                End If
            End If
            If opt3Up.Checked = True AndAlso optW2.Checked = False Then
                _intTotal = CInt(Me.lstSSN.Items.Count)
                ' The 3-up layout pads by the entry count modulo 3. Counts of 1, 4, 7 and so on
                ' get a void and a totals entry, but only when totals is checked (4 becomes 6).
                ' Counts of 2, 5 and so on, and of 3, 6 and so on, always get one totals entry (5
                ' becomes 6, 6 becomes 7). A count of 0 matches no branch.
                If (_intTotal > 3 AndAlso _intTotal Mod 3 = 1) OrElse _intTotal = 1 Then
                    If Me.chkTotal.CheckState = CheckState.Checked Then
                        Me.lstSSN.Items.Add("99999" & blank10 & pT.ValueOfTransIdForVoid)
                        Me.lstSSN.Items.Add("99999" & blank10 & pT.ValueOfTransIdForTotals)
                    End If
                ElseIf _intTotal >= 3 AndAlso _intTotal Mod 3 = 0 Then
                    Me.lstSSN.Items.Add("99999" & blank10 & pT.ValueOfTransIdForTotals)
                ElseIf _intTotal = 2 OrElse _intTotal > 3 AndAlso _intTotal Mod 3 = 2 Then
                    Me.lstSSN.Items.Add("99999" & blank10 & pT.ValueOfTransIdForTotals)
                End If
            End If
        ElseIf _bList2 = True Then

            For Each saverow As DataRowView In Me.lstPrinted.SelectedItems
                Dim strPayeeId As String = saverow(0).ToString
                strSSN = Trim(StringUtil.GetRight(saverow(1).ToString, 2))
                strValue = strPayeeId & blank10 & strSSN
                Me.lstSSN.Items.Add(strValue)
            Next
            ' Repeats the 2-up and 3-up padding rules above for selections taken from lstPrinted.
            If opt2Up.Checked = True AndAlso optW2C.Checked = False AndAlso optW3.Checked = False AndAlso optW3C.Checked = False AndAlso opt1096.CheckState = CheckState.Unchecked AndAlso opt1095B.Checked = False AndAlso opt1095C.Checked = False AndAlso opt1094B.Checked = False AndAlso opt1094C.Checked = False Then
                If chkTotal.CheckState = CheckState.Checked Then
                    Me.lstSSN.Items.Add("99999" & blank10 & pT.ValueOfTransIdForTotals)
                End If
            End If
            If opt3Up.Checked = True AndAlso optW2.Checked = False Then
                _intTotal = CInt(Me.lstSSN.Items.Count)
                If (_intTotal > 3 AndAlso _intTotal Mod 3 = 1) OrElse _intTotal = 1 Then
                    If Me.chkTotal.CheckState = CheckState.Checked Then
                        Me.lstSSN.Items.Add("99999" & blank10 & pT.ValueOfTransIdForVoid)
                        Me.lstSSN.Items.Add("99999" & blank10 & pT.ValueOfTransIdForTotals)
                    End If
                ElseIf _intTotal >= 3 AndAlso _intTotal Mod 3 = 0 Then
                    Me.lstSSN.Items.Add("99999" & blank10 & pT.ValueOfTransIdForTotals)
                ElseIf _intTotal = 2 OrElse _intTotal > 3 AndAlso _intTotal Mod 3 = 2 Then
                    Me.lstSSN.Items.Add("99999" & blank10 & pT.ValueOfTransIdForTotals)
                End If
            End If

        End If


        If chkPrintInstructions.CheckState = CheckState.Unchecked Then

            ' An empty selection is allowed only for W-3, W-3C, 1094B/C and 1096; every other form
            ' needs at least one payee.
            If Me.lstSSN.Items.Count = 0 AndAlso optW3.Checked = False AndAlso optW3C.Checked = False AndAlso opt1094B.Checked = False AndAlso opt1094C.Checked = False AndAlso Me.opt1096.CheckState = CheckState.Unchecked Then
                MsgBox("Please select payee(s)/recipient(s) to preview.", MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            End If
        End If

        ' CalculateTwip runs before the printing option is checked, so it also runs for requests
        ' rejected below.
        CalculateTwip()


        If optPreprinted.Checked = False And optLaser.Checked = False Then

            MsgBox("Please select Printing option (Pre-printed or Laser Generated) to view.", MsgBoxStyle.Information, "Tax Form Printing")
            Exit Sub
        End If
        ' For 1095B/C and 1094B/C, the optA/optB/optC radio choice is copied onto chkA/chkB/chkC
        ' so that exactly one matching copy box is set. If none of the three is chosen, the boxes
        ' are left as they are.
        If opt1095B.Checked = True OrElse opt1095C.Checked = True OrElse opt1094B.Checked OrElse opt1094C.Checked = True Then
            If optA.Checked = True Then
                chkA.CheckState = CheckState.Checked
                chkB.CheckState = CheckState.Unchecked
                chkC.CheckState = CheckState.Unchecked
            End If
            If optB.Checked = True Then
                chkA.CheckState = CheckState.Unchecked
                chkB.CheckState = CheckState.Checked
                chkC.CheckState = CheckState.Unchecked
            End If
            If optC.Checked = True Then
                chkA.CheckState = CheckState.Unchecked
                chkB.CheckState = CheckState.Unchecked
                chkC.CheckState = CheckState.Checked
            End If
        End If
        ' At least one of the seven copy boxes must be checked. chkD, chk1, chk2 and chkB2 count
        ' here even for ACA forms.
        If chkA.CheckState = CheckState.Unchecked And chkB.CheckState = CheckState.Unchecked And chkC.CheckState = CheckState.Unchecked And chkD.CheckState = CheckState.Unchecked And chk1.CheckState = CheckState.Unchecked And chk2.CheckState = CheckState.Unchecked And chkB2.CheckState = CheckState.Unchecked Then
            MsgBox("Please select Copy option to view.", MsgBoxStyle.Information, "Tax Form Printing")
            Exit Sub
        End If

        ' Orientation is required only for 1095B/C with copy B or C; copy A on those forms uses no
        ' orientation setting.
        If opt1095B.Checked = True Or opt1095C.Checked = True Then
            If chkB.CheckState = CheckState.Checked Or chkC.CheckState = CheckState.Checked Then
                If optPortrait.Checked = False And optLandscape.Checked = False Then
                    MsgBox("Please select Portrait or Landscape orientation to view.", MsgBoxStyle.Information, "Tax Form Printing")
                    Exit Sub
                End If
            End If
        End If

        ' The event args are passed as the sender argument. After the preview, the second-form
        ' box, list selections, select-all caption, recipient fields and the lstSSN and lstTemp
        ' work lists are reset for the next request.
        cmdPreview_Click(e, New System.EventArgs)

        Me.chkSecondForm.CheckState = CheckState.Unchecked
        ResetListboxes()

        cmdSelectAll.Text = pT.SelectAllRecipients
        Me.txtRecipId.Text = ""
        Me.txtTrans.Text = ""
        Me.lstSSN.Items.Clear()
        Me.lstTemp.Items.Clear()
    End Sub


    Private Sub chkD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkD.CheckedChanged
        ' The totals box is shown with copy D only for W-2, 1099R, 1099LTC, 3921 and W-2G, and is
        ' hidden again when copy D is cleared. Its checked state is not changed here.
        If chkD.CheckState = CheckState.Checked Then

            If optW2.Checked = True OrElse opt99R.Checked = True _
            OrElse opt99LTC.Checked = True OrElse opt3921.Checked = True _
            OrElse optW2G.Checked = True Then
                chkTotal.Visible = True
            End If
        Else
            chkD.CheckState = CheckState.Unchecked
            If optW2.Checked = True OrElse opt99R.Checked = True _
            OrElse opt99LTC.Checked = True OrElse opt3921.Checked = True _
            OrElse optW2G.Checked = True Then
                chkTotal.Visible = False
            End If

        End If
    End Sub

    Private Sub cbNEC_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbNEC.SelectedValueChanged
        ' Changes made while the combo is hidden are ignored. A visible change clears both
        ' recipient lists, and with 1096 selected the user is told to pick recipients again.
        If cbNEC.Visible = True Then
            ResetListboxes()
            If opt1096.CheckState = CheckState.Checked And cbNEC.Text <> "" Then
                MsgBox("Please select the recipient(s) for whom you want to view/print the 1096 form.", MsgBoxStyle.Information, "1096 Printing")
            End If

        End If
    End Sub

    Private Sub cboTaxForm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTaxForm.SelectedIndexChanged


    End Sub

    Private Sub cbNEC_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbNEC.SelectedIndexChanged

    End Sub
End Class
