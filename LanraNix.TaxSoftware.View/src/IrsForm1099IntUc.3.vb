' Event handlers for a 1099-INT entry control that tie its state and state ID boxes to a per-payer
' state list, confirm voiding, and switch between correction mode and saved data. State codes are
' looked up through StateCodeVm with _payerId, and the first returned row's StateID is used. On
' key up that ID overwrites the ID box, while on leave it fills the box only if it is empty.
' Voiding deletes the transaction, then refreshes recipients on the hosting DataList form and
' disables its editor and Save button.
Imports LanraNix.TaxSoftware.ViewModel
Partial Public Class IrsForm1099IntUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Clears the recipient name, federal number, address and company boxes, and leaves amounts and
    ''' state fields as they are.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()

        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty

        txtFederalNum.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty

        txtCompanyName.Text = String.Empty

    End Sub
    ''' <summary>
    ''' The prompt appears only when the box becomes checked. Declining unchecks it, which raises
    ''' this handler again with Checked false, so no second prompt follows.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then
            If MsgBox("Are you sure you want to delete this 1099-INT transaction?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "1099-INT") = MsgBoxResult.Yes Then
                Delete()
                ' The calls below need the control to sit on a DataList form, because TryCast
                ' returns Nothing for any other parent.
                Dim dataF = TryCast(Me.ParentForm, DataList)

                dataF.CollectingRecipients()
                ResetTaxData()


                BChange = False
                ' With the record deleted, the parent's editor and Save button are turned off
                ' until another record is loaded.
                dataF.IrsForm1099IntUc1.Enabled = False
                dataF.btnSave.Enabled = False
            Else
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    ''' <summary>
    ''' The message appears only when the first state and its ID are both filled. Focus still moves
    ''' into the second state box.
    ''' </summary>
    Private Sub txtState2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtState2.Enter
        If txtState1.Text.Trim <> "" AndAlso txtStateIDNo1.Text.Trim <> "" Then
            MsgBox(Vm.SecondStateDataMessage(), MsgBoxStyle.Critical, "1099-INT")

        End If
    End Sub

    ''' <summary>
    ''' The lookup runs on every key release. Typing "C" then "A" queries "C" and then "CA", and any
    ''' match replaces whatever ID was typed.
    ''' </summary>
    Private Sub txtState1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtState1.KeyUp
        Dim stateVm = New StateCodeVm()
        If stateVm.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
            txtStateIDNo1.Text = stateVm.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString.Trim
        End If
    End Sub

    Private Sub txtState2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtState2.KeyUp
        Dim stateVm = New StateCodeVm()
        If stateVm.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
            txtStateIDNo2.Text = stateVm.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString.Trim
        End If
    End Sub

    ''' <summary>
    ''' This is handled on Click, so setting Checked from code below does not run this handler
    ''' again.
    ''' </summary>
    Private Sub chkIsCorrected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
            Dim correctMessageF As New CorrectMessage
            correctMessageF.ShowDialog(Me)

        Else
            ' Saved values are reloaded only when a transaction id exists. An unsaved entry keeps
            ' the fields that the correction reset cleared.
            If Not String.IsNullOrEmpty(Vm.TransId) Then FillTaxData()

            chkIsCorrected.Checked = False
        End If

    End Sub


    Private Sub txtState1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtState1.Leave
        If txtState1.Text.Trim <> "" Then
            Dim stateVm = New StateCodeVm()
            ' When the payer has no row for this code, the box is cleared before the StateId
            ' dialog opens. The lookup after the dialog therefore runs on an empty code.
            If stateVm.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
                txtState1.Text = ""
                Dim frmstateid As New StateId(_payerId)
                frmstateid.ShowDialog(Me)
                frmstateid.Dispose()
            End If
            If stateVm.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then

                ' Only an empty ID box is filled, so a typed ID is kept and is then checked when
                ' the ID box loses focus.
                If txtStateIDNo1.Text.Trim = "" Then txtStateIDNo1.Text = stateVm.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString.Trim
            End If
        End If

    End Sub

    Private Sub txtStateIdNo1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStateIDNo1.Leave
        Dim stateVm = New StateCodeVm()
        If stateVm.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
            ' With And instead of AndAlso, both comparisons run, so a second lookup happens even
            ' when the ID is blank. A differing ID only raises a warning and stays in the box.
            If txtStateIDNo1.Text.Trim <> "" And txtStateIDNo1.Text.Trim <> stateVm.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString.Trim Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Works the same as the first state box, but for the second state and ID pair.
    ''' </summary>
    Private Sub txtState2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtState2.Leave
        If txtState2.Text.Trim <> "" Then
            Dim stateVm = New StateCodeVm()
            If stateVm.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
                txtState2.Text = ""
                Dim frmstateid As New StateId(_payerId)
                frmstateid.ShowDialog(Me)
                frmstateid.Dispose()
            End If
            If stateVm.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
                If txtStateIDNo2.Text.Trim = "" Then txtStateIDNo2.Text = stateVm.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString.Trim
            End If
        End If
    End Sub

    Private Sub txtStateId2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStateIDNo2.Leave
        Dim stateVm = New StateCodeVm()
        If stateVm.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
            If txtStateIDNo2.Text.Trim <> "" And txtStateIDNo2.Text.Trim <> stateVm.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString.Trim Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If

        End If
    End Sub

    Private Sub txtTaxExemptAndCUSIPNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTaxExemptAndCUSIPNo.KeyPress
        ' Only keys Char.IsNumber accepts, plus backspace, reach the box. Text pasted in does not
        ' go through this check.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then e.Handled = True
    End Sub

    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

    End Sub
End Class
