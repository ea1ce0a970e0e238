Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Ruc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Last key code seen by dtpPaymentDate_KeyDown; dtpPaymentDate_TextChanged compares it with
    ''' Keys.Back to skip slash insertion when the user deletes.
    ''' </summary>
    Private _changeCode As Integer

    ''' <summary>
    ''' Builds the payer section only when at least one filer row exists, always reading row 0; with
    ''' an empty table only the CurrRecipientVm object is created and the payer text boxes keep
    ''' their old values. Each missing nested object (ParentFilerVm, EntityAddress, Phone) is
    ''' created before use so the assignments below cannot hit Nothing.
    ''' </summary>
    Private Sub FillPayerData()
        If (Me.Vm.CurrRecipientVm Is Nothing) Then Me.Vm.CurrRecipientVm = New ViewModel.RecipientVm
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If (Me.Vm.CurrRecipientVm.ParentFilerVm Is Nothing) Then Me.Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            ' TaxId is held encrypted in the filer row, so it is passed through
            ' DataEncryption.Decrypt before going into the view model and txtFederalNum.
            Me.Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            Me.txtFederalNum.Text = Me.Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with one space, so an empty EntityName2 leaves a
            ' trailing space.
            Me.txtFilerName.Text = Me.Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Me.Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            If (Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing) Then Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            Me.txtFilerAddressLine1.Text = Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            Me.txtFilerAddressLine2.Text = Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2

            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()

            Dim strCountry As String
            ' The country name is added only for non-US codes, compared case-insensitively through
            ' UCase. For City "Toronto", province "ON", a non-US code and postal "M5V", the line
            ' below gives "Toronto, ON , <name from GetCountry>, M5V"; a US address gives "City,
            ' ST 12345".
            If UCase(Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " & Me.Vm.GetCountry(Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                strCountry = ""
            End If

            Me.txtFilerAddressCityStateZip.Text = Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & " " & strCountry & Me.Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If (Me.Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing) Then Me.Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            Me.Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            Me.txtFilerPhone.Text = Me.Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            ' Payer kind, employer kind and filer id are kept only in the view model; no text box
            ' here shows them.
            Me.Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString
            Me.Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString
            Me.Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString
        End If
    End Sub

    ''' <summary>
    ''' Clears just the recipient name, TIN, address and company boxes; payer boxes and amount
    ''' fields are left as they are.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        Me.txtRecipientNameFirst.Text = String.Empty
        Me.txtRecipientNameMiddleInitial.Text = String.Empty
        Me.txtRecipientNameLast.Text = String.Empty
        Me.txtRecipientNameSuffix.Text = String.Empty
        Me.txtTaxpayerNo.Text = String.Empty
        Me.txtRecipientAddressLine1.Text = String.Empty
        Me.txtRecipientAddressLine2.Text = String.Empty
        Me.txtRecipientAddressCityStateZip.Text = String.Empty
        Me.txtCompanyName.Text = String.Empty
    End Sub
    'check number and decimal point given in the text box
    Private Sub IrsForm1099BUC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
        txtAmtSecurities.KeyPress, txtAmtInsurance.KeyPress, txtAmtFederalTax.KeyPress, txtAmtGrossDistribution.KeyPress, txtAmtTaxable.KeyPress, _
        txtAmtCapitalGain.KeyPress, txtAmtTotalContribution.KeyPress
        ' Lets only digits, Backspace and "." through by marking any other key as handled, so it
        ' never reaches the text box; the number of dots typed is not limited here.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then e.Handled = True
    End Sub

    'check whether it can be entered to the 1099-R form
    Private Sub IrsForm1099rUC_Deterclick(sender As Object, e As EventArgs) Handles chkIsNotDetermined.Click

        ' Keeps "not determined" and "total distribution" mutually exclusive: checking this box
        ' unchecks chkIsTotalDistribution, while unchecking it leaves the other box alone.
        If chkIsNotDetermined.CheckState = CheckState.Checked Then
            chkIsNotDetermined.CheckState = CheckState.Checked
            chkIsTotalDistribution.CheckState = CheckState.Unchecked
        End If

    End Sub

    Private Sub IrsForm1099rUC_Distclick(sender As Object, e As EventArgs) Handles chkIsTotalDistribution.Click
        ' Mirror of the handler above: checking total distribution clears chkIsNotDetermined.
        If chkIsTotalDistribution.CheckState = CheckState.Checked Then
            chkIsTotalDistribution.CheckState = CheckState.Checked
            chkIsNotDetermined.CheckState = CheckState.Unchecked
        End If

    End Sub

    'the checkbox is selected all the filed in the form should be inactive
    'can delete the 1099-r transaction

    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        ' Acts only when the box becomes checked; the answer to the prompt decides whether the
        ' record is deleted or the check is undone.
        If chkIsVoid.Checked = True Then
            Dim res As MsgBoxResult = MsgBox("Are you sure you want to delete this 1099-R transaction?", CType(MsgBoxStyle.Critical + MsgBoxStyle.YesNo, MsgBoxStyle), "1099-R")
            If res = MsgBoxResult.Yes Then
                Delete()
                ' After Delete, the parent DataList form refreshes its recipient list, this
                ' control's tax fields are reset, BChange is cleared, and both this control and
                ' the parent's save button are disabled.
                Dim f = TryCast(ParentForm, DataList)
                f.CollectingRecipients()
                Call ResetTaxData()
                Me.BChange = False
                f.IrsForm1099Ruc1.Enabled = False
                f.btnSave.Enabled = False
            Else
                ' Declining unchecks the box, which raises CheckedChanged again with Checked
                ' False, so the handler exits without a second prompt.
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If

    End Sub

    'to fill state ID no based on state id list in state id form
    Private Sub txtState1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtState1.KeyUp
        ' Fills state ID box 1 on each key release when the typed code matches a row in this
        ' payer's state list; the lookup runs twice, once to test and once to read the trimmed
        ' StateID of the first row. No match leaves txtStateIdNo1 unchanged.
        Dim oState As New ViewModel.StateCodeVm
        If oState.GetStateByStateCode(txtState1.Text, Me._payerId).Rows.Count > 0 Then
            Me.txtStateIdNo1.Text = oState.GetStateByStateCode(txtState1.Text, Me._payerId).Rows(0).Item("StateID").ToString.Trim
        End If
    End Sub
    ''' <summary>
    ''' Same autofill as txtState1_KeyUp, for the second state and state ID pair.
    ''' </summary>
    Private Sub txtState2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtState2.KeyUp
        Dim oState As New ViewModel.StateCodeVm
        If oState.GetStateByStateCode(txtState2.Text, Me._payerId).Rows.Count > 0 Then
            Me.txtStateIdNo2.Text = oState.GetStateByStateCode(txtState2.Text, Me._payerId).Rows(0).Item("StateID").ToString.Trim
        End If
    End Sub
    'based on checkbox selection of iscorrected ,form should fill with previous data
    'form will create with previous data and annual transaction transid will be as average ,then form should be active
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click

        ' Checking the box resets the other fields and then shows the CorrectMessage dialog
        ' modally; unchecking refills through FillTaxData only when a TransId is set.
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection() ' Reset other fields
            Dim correct As New CorrectMessage
            correct.ShowDialog(Me)
        Else
            If Not String.IsNullOrEmpty(Me.Vm.TransId) Then FillTaxData() 'Fill with the prefill data
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If

    End Sub
    Private Sub txtState1_Leave(sender As Object, e As EventArgs) Handles txtState1.Leave
        ' Blank codes are skipped. An unknown code clears txtState1 and opens the StateId dialog
        ' for this payer so a list can be created; the second lookup below then runs on the
        ' cleared text.
        If txtState1.Text.Trim <> "" Then

            Dim oState As New ViewModel.StateCodeVm
            If oState.GetStateByStateCode(txtState1.Text, Me._payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
                txtState1.Text = ""
                Dim stateIdList As New StateId(Me._payerId)
                stateIdList.ShowDialog(Me)
                stateIdList.Dispose()
            End If

            ' Fills the state ID only when its box is blank, so a value the user already typed is
            ' not overwritten on leave.
            If oState.GetStateByStateCode(txtState1.Text, Me._payerId).Rows.Count > 0 AndAlso txtStateIdNo1.Text.Trim = "" Then
                txtStateIdNo1.Text = oState.GetStateByStateCode(txtState1.Text, Me._payerId).Rows(0).Item("StateID").ToString.Trim
            End If
        End If
    End Sub

    Private Sub txtStateIdNo1_Leave(sender As Object, e As EventArgs) Handles txtStateIdNo1.Leave
        Dim oState As New ViewModel.StateCodeVm
        ' Warns, without changing anything, when a typed state ID differs from the trimmed StateID
        ' stored for the state code; a blank ID box or an unknown state gives no message.
        If oState.GetStateByStateCode(txtState1.Text, Me._payerId).Rows.Count > 0 AndAlso (txtStateIdNo1.Text.Trim <> "" And txtStateIdNo1.Text.Trim <> oState.GetStateByStateCode(txtState1.Text, Me._payerId).Rows(0).Item("StateID").ToString.Trim) Then
            MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
        End If
    End Sub
    ''' <summary>
    ''' Same leave handling as txtState1_Leave, for the second state pair.
    ''' </summary>
    Private Sub txtState2_Leave(sender As Object, e As EventArgs) Handles txtState2.Leave
        If txtState2.Text.Trim <> "" Then

            Dim oState As New ViewModel.StateCodeVm
            If oState.GetStateByStateCode(txtState2.Text, Me._payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
                txtState2.Text = ""
                Dim stateIdList As New StateId(Me._payerId)
                stateIdList.ShowDialog(Me)
                stateIdList.Dispose()
            End If

            If oState.GetStateByStateCode(txtState2.Text, Me._payerId).Rows.Count > 0 AndAlso txtStateIdNo2.Text.Trim = "" Then txtStateIdNo2.Text = oState.GetStateByStateCode(txtState2.Text, Me._payerId).Rows(0).Item("StateID").ToString.Trim
        End If
    End Sub
    ''' <summary>
    ''' Same mismatch warning as txtStateIdNo1_Leave, for the second pair.
    ''' </summary>
    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateIdNo2.Leave
        Dim oState As New ViewModel.StateCodeVm
        If oState.GetStateByStateCode(txtState2.Text, Me._payerId).Rows.Count > 0 AndAlso (txtStateIdNo2.Text.Trim <> "" And txtStateIdNo2.Text.Trim <> oState.GetStateByStateCode(txtState2.Text, Me._payerId).Rows(0).Item("StateID").ToString.Trim) Then
            MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
        End If
    End Sub
    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        ' Reduces the account number through StringUtil.AlphaNumericOnly when focus leaves; an
        ' empty box is skipped.
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
        End If
    End Sub

    Private Sub dtpPaymentDate_TextChanged(sender As Object, e As EventArgs) Handles dtpPaymentDate.TextChanged
        ' No slash is inserted when the last key was Backspace or the box is empty; sender is used
        ' late-bound as Object.
        If (_changeCode = Keys.Back) Or (String.IsNullOrEmpty(sender.text)) Then
            Exit Sub
        End If
        dtpPaymentDate.ForeColor = Color.Black
        ' With slashes removed, a length of 2 or 4 means month or month and day are complete, so a
        ' slash is appended and the caret moved to the end. Typing "12" gives "12/", and typing
        ' "5" into "12/2" gives "12/25", length 4, so it becomes "12/25/". The last-character
        ' check stops a second slash.
        If Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4 Then
            If (sender.text.Substring(sender.text.Length - 1) = "/") = False Then
                sender.Text = sender.Text & "/"
                sender.SelectionStart = Len(sender.Text)
            End If
        End If
    End Sub

    'to get first click
    Private Sub dtpPaymentDate_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpPaymentDate.KeyDown
        ' Runs before TextChanged, letting that handler tell deletion from typing.
        _changeCode = e.KeyCode
    End Sub

    'to get first click
    Private Sub dtpPaymentDate_Click(sender As Object, e As EventArgs) Handles dtpPaymentDate.Click
        ' On a click while the box still shows "MM/DD/YYYY", clears it and sets black text; any
        ' other click only sets the colour to black.
        If dtpPaymentDate.Text = "MM/DD/YYYY" Then
            dtpPaymentDate.Text = ""
            dtpPaymentDate.ForeColor = Color.Black
            Exit Sub
        End If
        dtpPaymentDate.ForeColor = Color.Black
    End Sub
    Private Sub chkIsNotDetermined_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsNotDetermined.CheckedChanged
    End Sub

End Class
