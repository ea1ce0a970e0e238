' Code-behind for part of the W-2G entry control. FillPayerData copies the first row of the shared
' BaseIrsFormVm.DtFiler table into the current recipient's parent filer view model and then shows
' those values in the payer boxes. The remaining handlers react to the user: the void checkbox
' confirms, deletes and locks the form on the parent DataList; the state name and ID boxes look up
' the stored ID for _payerId; and the corrected checkbox switches between cleared correction data
' and reloaded saved tax data.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.TaxSoftware.EfileService.Repositories
Imports LanraNix.Utilities
Imports System.Linq


Partial Public Class IrsFormW2GUc
    Inherits UserControl

    ''' <summary>
    ''' Creates the recipient, filer, address and phone objects only when they are missing, so
    ''' existing objects are filled in place rather than replaced. Nothing happens when DtFiler has
    ''' no rows, which leaves the payer boxes as they were.
    ''' </summary>
    Private Sub FillPayerData()
        If Me.Vm.CurrRecipientVm Is Nothing Then Me.Vm.CurrRecipientVm = New RecipientVm()


        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()

            ' Each column is read as text and then converted, so IsTaxIdSSN must hold text CBool
            ' accepts, such as "True" or "1", and Id must hold an integer, or the conversion
            ' throws.
            Vm.CurrRecipientVm.ParentFilerVm.IsTaxIdSsn = CBool(BaseIrsFormVm.DtFiler.Rows(0).Item("IsTaxIdSSN").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.BusinessEntityId = CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("Id").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("Id").ToString)
            ' The stored TaxId is decrypted before it reaches the view model, so txtFederalNum
            ' shows the plain value.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = CStr(DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString()))
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString()
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressPostalCode").ToString()
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString()
            Me.Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0).Item("CompKindOfPayer").ToString()
            Me.Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0).Item("CompKindOfEmployer").ToString()
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            txtFilerName1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1
            txtFilerName2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1.ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2.ToString()
            ' Despite its name, language holds the separator placed between state and postal code,
            ' and it includes the country name for non-US addresses.
            Dim language As String
            ' UCase makes the test case-insensitive, so "us" also counts as domestic. For example,
            ' City "Austin", State "TX", code "US", Zip "78701" gives "Austin, TX 78701". A non-US
            ' code instead gives "City, State, <name from Vm.GetCountry>, Zip".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                language = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                language = " "
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince & language & Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number.ToString()
            ' This runs last, so Id ends up holding the filerId column and not the Id column set
            ' above, while BusinessEntityId keeps the Id column.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString)
        End If

    End Sub

    ''' <summary>
    ''' Clears only the recipient name, tax ID and address boxes. Payer boxes and tax amounts keep
    ''' their contents.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtWindowTaxId.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Reacts only to checking the box. Unchecking it after the user answers No fires this handler
    ''' again, but Checked is then false, so the prompt is not repeated.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked = True Then
            Dim a As Integer
            a = MsgBox("Are you sure you want to delete this W-2G transaction?", vbYesNo + vbCritical, "W-2G")
            If a = vbYes Then
                ' After the delete, the parent DataList rebuilds its recipient list and the tax
                ' boxes are cleared. The control and the Save button are then disabled, so the
                ' voided entry cannot be edited or saved again.
                Delete()
                Dim dl As DataList = TryCast(Me.ParentForm, DataList)
                dl.CollectingRecipients()
                ResetTaxData()
                BChange = False
                dl.IrsFormW2GUc1.Enabled = False
                dl.btnSave.Enabled = False
            Else
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    ''' <summary>
    ''' Commas are removed before formatting so that ValidationList.FormatNumber receives a bare
    ''' number: "1,234.50" is passed on as "1234.50". MaxLength is set to 16 on each call.
    ''' </summary>
    Private Sub AmtBox2_Leave(sender As Object, e As EventArgs)
        Dim AmountText As TextBox = CType(sender, TextBox)
        Dim Amount As String = AmountText.Text
        AmountText.MaxLength = 16
        Amount = Replace(Amount, ",", String.Empty)
        AmountText.Text = ValidationList.FormatNumber(Amount, True)
    End Sub
    ''' <summary>
    ''' Runs on every key release and overwrites txtStateId with the first StateID stored for the
    ''' typed state under _payerId. Nothing changes while no row matches.
    ''' </summary>
    Private Sub txtStateName_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateName.KeyUp

        Dim stateCodeVm As New StateCodeVm
        Dim stateCodeList As DataTable

        stateCodeList = stateCodeVm.GetStateByStateCode(txtStateName.Text, _payerId)

        If stateCodeList.Rows.Count > 0 Then
            txtStateId.Text = stateCodeVm.GetStateByStateCode(txtStateName.Text, _payerId).Rows(0).Item("StateID").ToString.Trim()
        End If
    End Sub


    Private Sub txtStateName_TextChanged(sender As Object, e As EventArgs) Handles txtStateName.TextChanged

    End Sub


    Private Sub txtStateName_Leave(sender As Object, e As EventArgs) Handles txtStateName.Leave
        Dim stateCodeVm As New StateCodeVm
        Dim stateCodeList As DataTable

        ' A blank state name skips the lookup, so leaving an empty box never opens the dialog.
        If txtStateName.Text.Trim() <> "" Then

            stateCodeList = stateCodeVm.GetStateByStateCode(txtStateName.Text, _payerId)

            ' When the payer has no entry for this state, the name is cleared and the StateId form
            ' opens modally for _payerId. It is disposed once it closes.
            If stateCodeList.Rows.Count = 0 Then
                Dim result As Integer
                result = MsgBox("Please create State Id list for this payer in the State ID form.", vbInformation, "State ID List")
                txtStateName.Text = ""
                Dim FrmState As New StateId(_payerId)
                FrmState.ShowDialog(Me)
                FrmState.Dispose()
            End If

            ' The query runs again after the dialog using the current box text. The ID is filled
            ' only when txtStateId is still blank, so a value the user typed or the KeyUp handler
            ' set is kept.
            If stateCodeVm.GetStateByStateCode(txtStateName.Text, _payerId).Rows.Count > 0 Then
                If txtStateId.Text.Trim() = "" Then
                    txtStateId.Text = stateCodeVm.GetStateByStateCode(txtStateName.Text, _payerId).Rows(0).Item("StateID").ToString.Trim()
                End If
            End If
        End If
    End Sub

    Private Sub txtStateId_Leave(sender As Object, e As EventArgs) Handles txtStateId.Leave
        Dim stateCodeVm As New StateCodeVm
        Dim stateCodeList As DataTable

        stateCodeList = stateCodeVm.GetStateByStateCode(txtStateName.Text, _payerId)
        If stateCodeList.Rows.Count > 0 Then
            ' Only warns when a non-blank ID differs from the one stored for the state. The
            ' entered ID is left unchanged. Both sides of And are always evaluated, so the lookup
            ' runs even when the ID box is blank.
            If txtStateId.Text.Trim <> "" And txtStateId.Text.Trim <> stateCodeVm.GetStateByStateCode(txtStateName.Text, _payerId).Rows(0).Item("StateID").ToString.Trim Then
                Dim result As Integer
                result = MsgBox("Please use the same State ID for this state.", vbExclamation, "State ID")
            End If
        End If
    End Sub
    Private Sub Panel24_Paint(sender As Object, e As PaintEventArgs) Handles Panel24.Paint

    End Sub
    Private Sub txtFilerName_TextChanged(sender As Object, e As EventArgs) Handles txtFilerName1.TextChanged
    End Sub

    Private Sub txtFilerPhone_TextChanged(sender As Object, e As EventArgs) Handles txtFilerPhone.TextChanged
    End Sub

    Private Sub txtWindowTaxId_TextChanged(sender As Object, e As EventArgs) Handles txtWindowTaxId.TextChanged
    End Sub


    Private Sub chkIsCorrected_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsCorrected.CheckedChanged
    End Sub
    ''' <summary>
    ''' Click is used rather than CheckedChanged, so setting CheckState in code below does not run
    ''' this logic again. Checking clears the tax data for a correction. Unchecking reloads the
    ''' saved tax data only when Vm.TransId is set, so an unsaved entry keeps what is on screen.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked = True Then
            ResetTaxDataForCorrection()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If

    End Sub
    ''' <summary>
    ''' This handler and the ones below have empty bodies, so these events change nothing in this
    ''' code.
    ''' </summary>
    Private Sub txtAmtReportWinnings_TextChanged(sender As Object, e As EventArgs) Handles txtAmtReportWinnings.TextChanged
    End Sub

    Private Sub txtTypeWager_TextChanged(sender As Object, e As EventArgs) Handles txtTypeWager.TextChanged
    End Sub
    Private Sub txtRecipientNameLast_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameLast.TextChanged
    End Sub

End Class
