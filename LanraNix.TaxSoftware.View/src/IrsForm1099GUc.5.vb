' Validates the state and account fields of a 1099-G user control as focus leaves each one, and
' responds to the corrected checkbox. Leaving a state code field looks the code up in the payer's
' state list through StateCodeVm. If nothing is found, it clears the field and opens the StateId
' dialog. Otherwise it fills a blank state ID number from the list. Leaving an ID field only warns
' when the ID differs from the listed one.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099GUc
  Inherits System.Windows.Forms.UserControl

  Private Sub txtState1_Leave(sender As Object, e As EventArgs) Handles txtState1.Leave
    If txtState1.Text.Trim <> "" Then
      Dim f As New StateCodeVm
      ' Zero rows means this payer has no entry for the typed code, so the field is cleared and
      ' StateId is shown modally for _payerId; Using disposes the dialog once it closes.
      If f.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count = 0 Then
        MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
        txtState1.Text = ""
        Using sid As New StateId(_payerId)
          sid.ShowDialog(Me)
        End Using
      End If
      If f.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
        ' The ID is filled only while blank, so a number the user already typed is never
        ' overwritten, and the first returned row's StateID is taken.
        If txtStateIDNo1.Text.Trim = "" Then
          txtStateIDNo1.Text = f.GetStateByStateCode(txtState1.Text, _payerId).Rows(0).Item("StateID").ToString.Trim
        End If
      End If
    End If
  End Sub

  Private Sub txtStateIdNo1_Leave(sender As Object, e As EventArgs) Handles txtStateIDNo1.Leave
    Dim f As New StateCodeVm
    If f.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
      ' A blank ID passes, and a mismatch only warns without clearing the field or blocking focus.
      If txtStateIDNo1.Text.Trim <> "" And txtStateIDNo1.Text.Trim <> f.GetStateByStateCode(txtState1.Text, _payerId).Rows(0).Item("StateID").ToString.Trim Then
        MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
      End If
    End If
  End Sub
  ''' <summary>
  ''' Same steps as the first state pair, applied to the second.
  ''' </summary>
  Private Sub txtState2_Leave(sender As Object, e As EventArgs) Handles txtState2.Leave
    If txtState2.Text.Trim <> "" Then
      Dim f As New StateCodeVm
      If f.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count = 0 Then
        MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
        txtState2.Text = ""
        Using sid As New StateId(_payerId)
          sid.ShowDialog(Me)
        End Using
      End If
      If f.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
        If txtStateIDNo2.Text.Trim = "" Then
          txtStateIDNo2.Text = f.GetStateByStateCode(txtState2.Text, _payerId).Rows(0).Item("StateID").ToString.Trim
        End If
      End If
    End If
  End Sub
  Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateIDNo2.Leave
    Dim f As New StateCodeVm
    If f.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
      If txtStateIDNo2.Text.Trim <> "" And txtStateIDNo2.Text.Trim <> f.GetStateByStateCode(txtState2.Text, _payerId).Rows(0).Item("StateID").ToString.Trim Then
        MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
      End If
    End If

  End Sub
  Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
    If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
      ' Empty text is skipped; otherwise the text is replaced by StringUtil.AlphaNumericOnly's
      ' result.
      txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
    End If
  End Sub

  Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
    If chkIsCorrected.Checked Then
      ResetTaxDataForCorrection()
    Else
      ' Unchecking reloads tax data only when Vm.TransId is set, then forces the box back to
      ' Unchecked.
      If Not String.IsNullOrEmpty(Vm.TransId) Then
        FillTaxData()
      End If
      chkIsCorrected.CheckState = CheckState.Unchecked
    End If
  End Sub

  Private Sub txtRecipientNameLast_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameLast.TextChanged

  End Sub
End Class
