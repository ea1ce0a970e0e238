' Loads the payer (filer) details shown on the 5498 form and handles the events of individual
' fields. FillPayerData copies the first row of the shared ViewModel.BaseIrsFormVm.DtFiler table
' into Vm.CurrRecipientVm.ParentFilerVm and mirrors it into the filer text boxes. The void and
' corrected check boxes call the delete, reset and fill routines of the wider class. Two code
' boxes show their instruction panel only while in use and accept only certain letters. The
' postponed-year and account-number boxes are checked or cleaned up when focus leaves them.
Partial Public Class IrsForm5498Uc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Only row 0 of DtFiler is read. When the table is empty, the only effect is that
    ''' CurrRecipientVm exists. ParentFilerVm, EntityAddress and Phone are created on demand before
    ''' their properties are set, so none of the assignments below lands on Nothing.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New ViewModel.RecipientVm
        If ViewModel.BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New ViewModel.FilerVm

            ' The table holds the tax id encrypted. The decrypted value goes both into the view
            ' model and into txtTaxpayerNo.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = Utilities.DataEncryption.Decrypt(ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString()

            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId

            'Code Added to populate Filer name, address , Phone in Expanded mode.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            If (Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing) Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New ViewModel.AddressInfo
            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("AddressPostalCode").ToString()
            Dim strCountry As String
            ' UCase makes "us" and "US" count alike. For a US address the line reads "City, ST
            ' 12345". For any other code it reads "City, ST , <GetCountry result>, Postal", with
            ' the country text placed between the state and the postal code.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                strCountry = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                strCountry = ""
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & " " _
                                                & strCountry & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If (Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing) Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New ViewModel.PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            ' Payer kind, employer kind and filer id are kept only on the view model. No control
            ' on the form displays them.
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("CompKindOfEmployer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.Id = ViewModel.BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString()

        End If
    End Sub
    ''' <summary>
    ''' Clears just the recipient name, TIN and address boxes. Filer fields, tax amounts and the
    ''' view model are left untouched.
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
    End Sub
    ''' <summary>
    ''' Only the change to Checked acts; unchecking does nothing. On Yes, the transaction is deleted
    ''' and the parent DataList refreshes its recipients. Tax fields are then cleared, and BChange
    ''' plus the Save button are turned off so nothing remains to save. On No, the box is set back
    ''' to Unchecked; that fires this handler again, but it exits at once because Checked is False.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then 'True - for void, delete the record
            Dim response = MsgBox("Are you sure you want to delete this 5498 transaction?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "5498")
            If response = MsgBoxResult.Yes Then ' User chose Yes.
                Delete()
                Dim f = TryCast(Me.ParentForm, DataList)
                f.CollectingRecipients()
                ResetTaxData()
                BChange = False
                f.btnSave.Enabled = False
            Else ' User chose No.
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub
    ''' <summary>
    ''' The insRepayments panel shows when this box is clicked and hides again on Leave.
    ''' </summary>
    Private Sub txtCodeRepayments_Click(sender As Object, e As EventArgs) Handles txtCodeRepayments.Click
        insRepayments.Visible = True
    End Sub
    Private Sub txtCodeRepayments_Leave(sender As Object, e As EventArgs) Handles txtCodeRepayments.Leave
        insRepayments.Visible = False
    End Sub

    ''' <summary>
    ''' Works the same way as the repayments box, using insAsset.
    ''' </summary>
    Private Sub txtCodeAsset_Click(sender As Object, e As EventArgs) Handles txtCodeAsset.Click
        insAsset.Visible = True
    End Sub
    Private Sub txtCodeAsset_Leave(sender As Object, e As EventArgs) Handles txtCodeAsset.Leave
        insAsset.Visible = False
    End Sub
    ''' <summary>
    ''' Only Backspace and Q, R or D (either case) get through. Setting Handled on any other key
    ''' stops it reaching the text box.
    ''' </summary>
    Private Sub txtCodeRepayments_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodeRepayments.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "Q"c AndAlso e.KeyChar <> "R"c AndAlso e.KeyChar <> "D"c AndAlso e.KeyChar <> "D"c AndAlso e.KeyChar <> "d"c AndAlso e.KeyChar <> "q"c AndAlso e.KeyChar <> "r"c Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Only Backspace and the letters A through H (either case) are accepted.
    ''' </summary>
    Private Sub txtCodeAsset_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodeAsset.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "A"c AndAlso e.KeyChar <> "B"c AndAlso e.KeyChar <> "C"c AndAlso e.KeyChar <> "D"c AndAlso e.KeyChar <> "E"c AndAlso e.KeyChar <> "F"c AndAlso e.KeyChar <> "G"c AndAlso e.KeyChar <> "H"c AndAlso e.KeyChar <> "a"c AndAlso e.KeyChar <> "b"c AndAlso e.KeyChar <> "c"c AndAlso e.KeyChar <> "d"c AndAlso e.KeyChar <> "e"c AndAlso e.KeyChar <> "f"c AndAlso e.KeyChar <> "g"c AndAlso e.KeyChar <> "h"c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' An empty box passes unchecked. Text that is not a whole number is cleared with a message. A
    ''' year below 1900 is rejected, while 1900 itself is accepted. The upper limit is
    ''' ViewModel.BaseVm.SoftwareTaxYear: a value equal to it passes, but one greater is cleared.
    ''' </summary>
    Private Sub txtYearPostponed_Leave(sender As Object, e As EventArgs) Handles txtYearPostponed.Leave
        If Not String.IsNullOrEmpty(txtYearPostponed.Text) Then
            Dim iYear As Long
            If Not Long.TryParse(txtYearPostponed.Text, iYear) Then
                MsgBox("Invalid year format for Box 13b.", vbOKOnly, "5498")
                txtYearPostponed.Text = String.Empty
            Else
                If iYear < 1900 Then
                    MsgBox("Box 13b must be after 1900.", vbOKOnly, "5498")
                    txtYearPostponed.Text = String.Empty
                ElseIf iYear > ViewModel.BaseVm.SoftwareTaxYear Then
                    MsgBox("Box 13b cannot be greater than current year.", vbOKOnly, "5498")
                    txtYearPostponed.Text = String.Empty
                End If
            End If
        End If
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click

    End Sub

    Private Sub txtFilerName_TextChanged(sender As Object, e As EventArgs) Handles txtFilerName.TextChanged

    End Sub

    Private Sub txtFederalNum_TextChanged(sender As Object, e As EventArgs) Handles txtFederalNum.TextChanged

    End Sub

    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

    End Sub

    ''' <summary>
    ''' Runs when focus leaves the box, replacing the text with whatever
    ''' Utilities.StringUtil.AlphaNumericOnly returns. Empty text is not passed in.
    ''' </summary>
    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = Utilities.StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
        End If
    End Sub

    Private Sub chkIsCorrected_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsCorrected.CheckedChanged

    End Sub

    ''' <summary>
    ''' Handled on Click rather than CheckedChanged, so code that sets CheckState does not start a
    ''' reset or refill. Checking the box calls ResetTaxDataForCorrection. Unchecking reloads the
    ''' stored tax data, but only when Vm.TransId is non-empty, meaning an existing transaction is
    ''' loaded. The box is then left Unchecked.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If
    End Sub
    Private Sub txtRecipientNameLast_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameLast.TextChanged

    End Sub

    Private Sub txtCodeRepayments_TextChanged(sender As Object, e As EventArgs) Handles txtCodeRepayments.TextChanged

    End Sub
End Class
