Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

Partial Public Class IrsForm1095Cuc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>The control of that name anywhere on the tabs.</summary>
    Private Function Find(Of T As Control)(ByVal name As String) As T
        ' Searches all nested controls. If no control has the name, index 0 of the empty result
        ' throws, and a match of another type fails the cast.
        Return CType(Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' A line's name is kept in four labels: first name, middle initial, last name, suffix.
    ''' CoveredName_Click, CoveredLine and ShowCoveredLine all index them 0 to 3 in that order, and
    ''' the name box only shows the joined name.
    ''' </summary>
    Private Function CoveredNameHolders(ByVal line As Integer) As Label()
        Return {Find(Of Label)($"lblL{line}_FirstName"), Find(Of Label)($"lblL{line}_MI"), Find(Of Label)($"lblL{line}_LastName"), Find(Of Label)($"lblL{line}_Suffix")}
    End Function

    ''' <summary>Every box marks the form as edited; the amounts are formatted on leaving; a covered individual's name opens its editor.</summary>
    Private Sub SetEventHandlers()
        ' Labels are not wired, so writing the name holders does not mark a change, but the name
        ' box does when its text changes. Each call adds the handlers again, so this must run once
        ' per control.
        For Each c In AllControls(Me)
            If TypeOf c Is TextBox OrElse TypeOf c Is ComboBox Then AddHandler c.TextChanged, AddressOf Box_Changed
            If TypeOf c Is CheckBox Then AddHandler CType(c, CheckBox).CheckedChanged, AddressOf Box_Changed
        Next
        For Each m In CoveredIndividualVm.Months
            ' Each month's contribution box is reformatted when focus leaves it.
            AddHandler Find(Of TextBox)("txtContribution" & m).Leave, AddressOf AmtBox_Leave
        Next
        For line = IrsForm1095CVm.FirstLine To IrsForm1095CVm.LastLine
            ' Clicking a line's name box opens the name editor for that line.
            AddHandler Find(Of TextBox)($"txtL{line}_Name").Click, AddressOf CoveredName_Click
        Next
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private Sub Box_Changed(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        ' The text is normalised by CheckAmtField and then formatted. If the text changes,
        ' TextChanged fires, so just leaving an amount box can mark the form as changed.
        Dim box = CType(sender, TextBox)
        box.Text = ValidationList.FormatNumber(ValidationList.CheckAmtField(box.Text), True)
    End Sub

    ''' <summary>Part III is entered only when the employer's coverage is self-insured.</summary>
    Private Sub chkIsCOVERAGE_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsCOVERAGE.CheckedChanged
        ' When unchecked, every line's TIN and DOB become read-only and its month checks are
        ' disabled. Their contents stay, but CopyViewToVm drops them while unchecked.
        For line = IrsForm1095CVm.FirstLine To IrsForm1095CVm.LastLine
            Find(Of TextBox)($"txtL{line}_TIN").ReadOnly = Not chkIsCOVERAGE.Checked
            Find(Of TextBox)($"DtpL{line}_Dob").ReadOnly = Not chkIsCOVERAGE.Checked
            For Each m In CoveredIndividualVm.Months
                Find(Of CheckBox)($"chkIs{line}{m}").Enabled = chkIsCOVERAGE.Checked
            Next
        Next
    End Sub

    ''' <summary>The name of a covered individual is entered in its four parts (first, middle initial, last, suffix).</summary>
    Private Sub CoveredName_Click(sender As Object, e As EventArgs)
        ' Without self-insured coverage the name cannot be edited.
        If Not chkIsCOVERAGE.Checked Then Return
        Dim nameBox = CType(sender, TextBox)
        ' The line is the two characters after "txtL", so "txtL23_Name" gives 23; the parse needs
        ' two-digit line numbers.
        Dim line = CInt(nameBox.Name.Substring(4, 2))
        Dim holders = CoveredNameHolders(line)
        Dim captions = {"First name", "Middle initial", "Last name", "Suffix"}
        ' The maximum lengths follow the captions: 20 for first and last name, 1 for the middle
        ' initial, 3 for the suffix.
        Dim lengths = {20, 1, 20, 3}
        ' The dialog is built on each click and disposed by Using, including on the early Return
        ' after Cancel.
        Using f As New Form With {.Text = $"Line {line}: covered individual", .FormBorderStyle = FormBorderStyle.FixedDialog,
                                  .StartPosition = FormStartPosition.CenterParent, .MinimizeBox = False, .MaximizeBox = False,
                                  .ShowInTaskbar = False, .ClientSize = New Size(330, 150)}
            Dim boxes As New List(Of TextBox)
            For i = 0 To 3
                ' Rows are 26 pixels apart, with each label 3 pixels lower than its box. For
                ' example, the third row has its label at 65 and its box at 62.
                f.Controls.Add(New Label With {.Text = captions(i), .Location = New Point(10, 13 + i * 26), .AutoSize = True})
                ' Each box starts with the stored part, so OK with no edit keeps the name.
                Dim box As New TextBox With {.Name = "txtName" & i, .Text = holders(i).Text, .MaxLength = lengths(i), .Location = New Point(110, 10 + i * 26), .Width = 200}
                boxes.Add(box)
                f.Controls.Add(box)
            Next
            Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(150, 115)}
            Dim cancel As New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Location = New Point(235, 115)}
            f.Controls.AddRange({ok, cancel})
            ' Enter confirms and Escape cancels.
            f.AcceptButton = ok
            f.CancelButton = cancel
            ' Cancel, or closing the dialog, leaves the holders and the name box untouched.
            If f.ShowDialog(Me) <> DialogResult.OK Then Return
            For i = 0 To 3
                ' Parts are stored trimmed.
                holders(i).Text = boxes(i).Text.Trim()
            Next
        End Using
        ' The name box is rebuilt from the holders just written, through the same CoveredLine that
        ' CopyViewToVm uses.
        nameBox.Text = CoveredLine(line).FullName()
    End Sub

    ''' <summary>A covered individual's line as the boxes show it.</summary>
    Private Function CoveredLine(ByVal line As Integer) As CoveredIndividualVm
        ' Reads the name from the holders, not the name box, and sets every month, checked or not.
        Dim holders = CoveredNameHolders(line)
        Dim c As New CoveredIndividualVm With {.FirstName = holders(0).Text, .MiddleInitial = holders(1).Text, .LastName = holders(2).Text,
            .Suffix = holders(3).Text, .Tin = Find(Of TextBox)($"txtL{line}_TIN").Text, .Dob = Find(Of TextBox)($"DtpL{line}_Dob").Text}
        For Each m In CoveredIndividualVm.Months
            c.Covered(m) = Find(Of CheckBox)($"chkIs{line}{m}").Checked
        Next
        Return c
    End Function

    Private Sub ShowCoveredLine(ByVal line As Integer, ByVal c As CoveredIndividualVm)
        Dim holders = CoveredNameHolders(line)
        holders(0).Text = c.FirstName
        holders(1).Text = c.MiddleInitial
        holders(2).Text = c.LastName
        holders(3).Text = c.Suffix
        ' The name box gets FullName of the parts, the same text CoveredName_Click writes after an
        ' edit.
        Find(Of TextBox)($"txtL{line}_Name").Text = c.FullName()
        Find(Of TextBox)($"txtL{line}_TIN").Text = c.Tin
        Find(Of TextBox)($"DtpL{line}_Dob").Text = c.Dob
        For Each m In CoveredIndividualVm.Months
            ' A month missing from Covered shows as unchecked instead of failing the lookup.
            Find(Of CheckBox)($"chkIs{line}{m}").Checked = c.Covered.ContainsKey(m) AndAlso c.Covered(m)
        Next
    End Sub

    ''' <summary>The employer (DtFiler) and the employee (DtTax) of Part I.</summary>
    Private Sub FillData()
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            Dim payer = BaseIrsFormVm.DtFiler.Rows(0)
            txtFilerName.Text = (payer("EntityName1").ToString() & " " & payer("EntityName2").ToString()).Trim()
            txtTaxpayerNo.Text = DataEncryption.Decrypt(payer("TaxId").ToString())
            ' The employer's two street lines go to separate boxes.
            txtFilerAddressLine1.Text = payer("AddressStreetLine1").ToString()
            txtFilerAddressLine2.Text = payer("AddressStreetLine2").ToString()
            txtFilerAddressCity.Text = payer("AddressCity").ToString()
            txtFilerAddressState.Text = payer("AddressStateOrProvince").ToString()
            txtFilerAddressZip.Text = payer("AddressPostalCode").ToString()
            txtFilerPhone.Text = payer("Phone").ToString()
            ' Vm.CurrFilerId and Vm.RecipientId come from these rows; CopyViewToVm later sets
            ' CurrFilerId from _payerId.
            Vm.CurrFilerId = CInt(payer("filerId"))
        End If
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            Dim employee = BaseIrsFormVm.DtTax.Rows(0)
            txtRecipientNameFirst.Text = employee("PersNameFirst").ToString()
            txtRecipientNameMiddleInitial.Text = employee("PersNameMiddle").ToString()
            txtRecipientNameLast.Text = employee("PersNameLast").ToString()
            txtRecipientNameSuffix.Text = employee("PersNameSuffix").ToString()
            txtFederalNum.Text = DataEncryption.Decrypt(employee("TaxId").ToString())
            txtRecipientAddressLine1.Text = employee("AddressStreetLine1").ToString()
            txtRecipientAddressLine2.Text = employee("AddressStreetLine2").ToString()
            txtRecipientAddressCity.Text = employee("AddressCity").ToString()
            txtRecipientAddressState.Text = employee("AddressStateOrProvince").ToString()
            txtRecipientAddressZip.Text = employee("AddressPostalCode").ToString()
            Vm.RecipientId = CInt(employee("RecipientId"))
        End If
    End Sub

    ''' <summary>The saved form's boxes (DtTax after RetrieveTaxData).</summary>
    Private Sub FillTaxData()
        ' With no saved row, Parts II and III keep what ResetTaxData set.
        If BaseIrsFormVm.DtTax.Rows.Count = 0 Then Return
        Dim row = BaseIrsFormVm.DtTax.Rows(0)
        Vm.TransId = row("ClientId").ToString()
        chkIsCorrected.Checked = CBool(row("IsCorrected"))
        ' A DBNull self-insured flag reads as unchecked. If the value changes,
        ' chkIsCOVERAGE_CheckedChanged also runs, locking or unlocking Part III before the lines
        ' are shown.
        chkIsCOVERAGE.Checked = Not IsDBNull(row("IsCOVERAGE")) AndAlso CBool(row("IsCOVERAGE"))
        txtStartMonth.Text = row("StartMonth").ToString().Trim()
        For Each m In CoveredIndividualVm.Months
            ' The month boxes are named by month, for example "cbbCoverage" & m, with matching
            ' column names.
            Find(Of ComboBox)("cbbCoverage" & m).Text = row("Coverage" & m).ToString().Trim()
            Find(Of ComboBox)("cbbSection4980h" & m).Text = row("Section4980h" & m).ToString().Trim()
            ' The contribution is formatted straight from the column value through FormatNumber.
            Find(Of TextBox)("txtContribution" & m).Text = ValidationList.FormatNumber(row("Contribution" & m), True)
        Next
        For line = IrsForm1095CVm.FirstLine To IrsForm1095CVm.LastLine
            ShowCoveredLine(line, CoveredIndividualVm.Read(row, line))
        Next
    End Sub

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        Vm.IsVoid = False
        Vm.IsCorrected = chkIsCorrected.Checked
        Vm.IsCoverage = chkIsCOVERAGE.Checked
        Vm.StartMonth = txtStartMonth.Text.Trim()
        For Each m In CoveredIndividualVm.Months
            ' Codes are trimmed, and contributions pass through CheckAmtField just as they do when
            ' focus leaves the box.
            Vm.Coverage(m) = Find(Of ComboBox)("cbbCoverage" & m).Text.Trim()
            Vm.Section4980h(m) = Find(Of ComboBox)("cbbSection4980h" & m).Text.Trim()
            Vm.Contribution(m) = ValidationList.CheckAmtField(Find(Of TextBox)("txtContribution" & m).Text)
        Next
        ' Part III is saved only for self-insured coverage. When the box is unchecked, Covered
        ' stays empty whatever the line boxes hold.
        Vm.Covered.Clear()
        If chkIsCOVERAGE.Checked Then
            For line = IrsForm1095CVm.FirstLine To IrsForm1095CVm.LastLine
                Vm.Covered(line) = CoveredLine(line)
            Next
        End If
    End Sub

    Private Sub ResetPayerAndRecipientData()
        For Each box In {txtFilerName, txtTaxpayerNo, txtFilerAddressLine1, txtFilerAddressLine2, txtFilerAddressCity, txtFilerAddressState,
                         txtFilerAddressZip, txtFilerPhone, txtRecipientNameFirst, txtRecipientNameMiddleInitial, txtRecipientNameLast,
                         txtRecipientNameSuffix, txtFederalNum, txtRecipientAddressLine1, txtRecipientAddressLine2, txtRecipientAddressCity,
                         txtRecipientAddressState, txtRecipientAddressZip}
            box.Text = String.Empty
        Next
        Vm.RecipientId = 0
    End Sub

    ''' <summary>Clears Parts II and III; a new form has no transaction yet.</summary>
    Private Sub ResetTaxData()
        ' Void cannot be set from this control, and CopyViewToVm saves IsVoid as False in any
        ' case.
        chkIsVoid.Enabled = False
        chkIsVoid.Checked = False
        chkIsCorrected.Checked = False
        ' If the self-insured check was set, clearing it also locks Part III through its
        ' CheckedChanged handler.
        chkIsCOVERAGE.Checked = False
        txtStartMonth.Text = String.Empty
        For Each m In CoveredIndividualVm.Months
            Find(Of ComboBox)("cbbCoverage" & m).Text = String.Empty
            Find(Of ComboBox)("cbbSection4980h" & m).Text = String.Empty
            Find(Of TextBox)("txtContribution" & m).Text = String.Empty
        Next
        For line = IrsForm1095CVm.FirstLine To IrsForm1095CVm.LastLine
            ShowCoveredLine(line, New CoveredIndividualVm())
        Next
        ' An empty TransId marks a form not yet saved; FillTaxData sets it for a saved one.
        Vm.TransId = String.Empty
    End Sub
End Class
