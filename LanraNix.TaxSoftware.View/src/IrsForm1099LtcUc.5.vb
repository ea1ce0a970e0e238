' Handles the user events of the 1099-LTC entry control. Voiding asks for confirmation, then
' deletes the record and resets both this control and its parent DataList form. The corrected
' checkbox either prepares the form for a correction or reloads the stored data. The tax ID and
' ZIP boxes filter keys as they are typed, and the account number is cleaned when the box loses
' focus. The state list is read from the SQLite database the first time its combo box is clicked.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports System.Configuration

Partial Public Class IrsForm1099LtcUc
    Inherits System.Windows.Forms.UserControl

    Private Sub dtpOrigination_Click(sender As Object, e As EventArgs) Handles DtpCertified.Click
        ' The "MM/DD/YYYY" text is a placeholder, so it is cleared on the first click; either way
        ' the text turns black.
        If DtpCertified.Text = "MM/DD/YYYY" Then
            DtpCertified.Text = ""
            DtpCertified.ForeColor = Color.Black
        Else
            DtpCertified.ForeColor = Color.Black
        End If
    End Sub

    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        'Logic to delete
        If chkIsVoid.Checked Then
            Dim result As MsgBoxResult
            ' The button style and the icon are joined by adding their integer values.
            result = MsgBox("Are you sure you want to delete this 1099-LTC transaction?", CType(CInt(MsgBoxStyle.YesNo) + CInt(MsgBoxStyle.Critical), MsgBoxStyle), "1099-LTC")
            If result = MsgBoxResult.Yes Then
                Delete()
                ' Once the record is deleted, the parent list gathers its recipients again, and
                ' this control and the save button stay disabled.
                Dim f = TryCast(ParentForm, DataList)
                f.CollectingRecipients()
                ResetTaxData()
                BChange = False
                f.IrsForm1099LtcUc1.Enabled = False
                f.btnSave.Enabled = False
            Else
                ' Answering No unchecks the box again. That raises CheckedChanged once more, but
                ' the Checked test makes the second call do nothing.
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    Private Sub txtFilerName_TextChanged(sender As Object, e As EventArgs) Handles txtFilerName.TextChanged
    End Sub

    Private Sub txtFederalNum_TextChanged(sender As Object, e As EventArgs) Handles txtFederalNum.TextChanged
    End Sub

    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged
    End Sub

    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            ' Blank input is left untouched; any other value keeps only its letters and digits.
            txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
        End If
    End Sub

    Private Sub txtInsuredTaxId_TextChanged(sender As Object, e As EventArgs) Handles txtInsuredTaxId.TextChanged
    End Sub

    Private Sub txtInsuredTaxId_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtInsuredTaxId.KeyPress
        ' Only digit characters and Backspace get through.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub chkIsCorrected_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsCorrected.CheckedChanged
        'No event
    End Sub

    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        ' Click runs after Checked has already flipped. Checking resets the form for a correction,
        ' and unchecking reloads the saved data only when a transaction ID exists.
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub cboInsuredState_Click(sender As Object, e As EventArgs) Handles cboInsuredState.Click
        StateList()
        ' Removing the handler means the state list is loaded once for each control instance.
        RemoveHandler cboInsuredState.Click, AddressOf cboInsuredState_Click
    End Sub

    Private Sub StateList()
        Dim connectionString As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
        Dim ds As DataSet = DbUtils.ExecuteSqLiteDataset(connectionString, QueryBuilder.GetUsStateCodeList)
        If ds.Tables(0) IsNot Nothing Then
            If ds.Tables(0).Rows.Count > 0 Then
                Dim dr As DataRow = ds.Tables(0).NewRow
                ' The blank first row lets the user pick no state.
                dr("StateOrProvinceCode") = String.Empty 'Adding empty row on top of the list
                Call ds.Tables(0).Rows.InsertAt(dr, 0)
                cboInsuredState.DisplayMember = "StateOrProvinceCode"
                cboInsuredState.ValueMember = "StateOrProvinceCode"
                cboInsuredState.DataSource = ds.Tables(0)
            End If
        End If
    End Sub

    Private Sub txtInsuredZip_TextChanged(sender As Object, e As EventArgs) Handles txtInsuredZip.TextChanged
    End Sub

    Private Sub txtInsuredZip_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtInsuredZip.KeyPress
        ' Digits, Backspace and the hyphen pass; every other key is suppressed.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "-"c Then
            e.Handled = True
        End If
        ' Example: with "12345" in the box, typing 6 finds no hyphen (5 − 5 = 0), so "-" is added
        ' and the caret moves to the end, giving "12345-6".
        If (sender.text.length = 5 And (Len(sender.text) - Len(Replace(sender.text, "-", ""))) = 0) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "-"c Then
            sender.text += "-"
            sender.SelectionStart = Len(sender.Text)
        End If
    End Sub

    Private Sub txtRecipientNameLast_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameLast.TextChanged
    End Sub
End Class
