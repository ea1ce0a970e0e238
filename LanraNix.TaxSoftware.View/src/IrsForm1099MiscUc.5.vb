' Checks the state code and state ID boxes against the saved state list of the payer in _payerId,
' and tidies the account number when focus leaves these boxes. Each handler makes its own
' StateCodeVm and calls GetStateByStateCode again whenever it needs a row, instead of keeping a
' result. Only the first returned row's StateID is used.
Imports LanraNix.TaxSoftware.EFileService
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.UpdateCheck
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports System.Data.SqlClient
Imports System.ServiceModel

Partial Public Class IrsForm1099MiscUc
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Only shows a warning and leaves the typed ID as it is. Nothing is shown when the ID is blank
    ''' or the state code has no saved rows.
    ''' </summary>
    Private Sub txtStateId1_Leave(sender As Object, e As EventArgs) Handles txtStateId1.Leave
        Dim objState As New StateCodeVm()
        If objState.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
            If txtStateId1.Text.Trim() <> "" And txtStateId1.Text.Trim() <> objState.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString().Trim() Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If
    End Sub

    Private Sub txtStateCode2_Leave(sender As Object, e As EventArgs) Handles txtStateCode2.Leave
        If txtStateCode2.Text.Trim() <> "" Then
            Dim objState As New StateCodeVm()
            ' With no saved rows, the code is cleared and the StateId dialog opens for this payer,
            ' so the list can be made before a code is used.
            If (objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count = 0) Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
                txtStateCode2.Text = ""
                Dim frmState As New StateId(_payerId)
                frmState.ShowDialog(Me)
                frmState.Dispose()
            End If

            ' The lookup runs on the current text, which is empty if the branch above cleared it.
            If objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
                ' Only a blank ID is filled in, so an ID the user typed is kept and is left for
                ' txtStateId2_Leave to check.
                If txtStateId2.Text.Trim() = "" Then
                    txtStateId2.Text = objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)("StateID").ToString().Trim()
                End If
            End If
        End If

    End Sub

    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateId2.Leave
        Dim objState As New StateCodeVm()
        If objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
            If txtStateId2.Text.Trim() <> "" And txtStateId2.Text.Trim() <> objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)("StateID").ToString().Trim() Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If
    End Sub

    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        ' An empty box is skipped, so AlphaNumericOnly only runs on text that is there.
        If (Not String.IsNullOrEmpty(txtAccountNumber.Text)) Then
            txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
        End If
    End Sub

    Private Sub Label24_1_Click(sender As Object, e As EventArgs) Handles Label24_1.Click

    End Sub


End Class
