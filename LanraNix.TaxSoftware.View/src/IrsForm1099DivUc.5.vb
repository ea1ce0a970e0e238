' Code-behind for a 1099-DIV entry control. It copies the first filer row into the current
' recipient's parent filer view model and the payer text boxes, clears recipient fields, and
' handles voiding, correction, state-code entry and account-number cleanup. Each state handler
' calls StateCodeVm.GetStateByStateCode with the typed code and _payerId, then reads StateID from
' row 0 to fill or check the matching ID box. Voiding deletes the record, refreshes the hosting
' DataList, and disables this control and the Save button. FillPayerData needs
' BaseIrsFormVm.DtFiler already loaded, because it reads only that shared table.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Partial Public Class IrsForm1099DivUc
    Inherits System.Windows.Forms.UserControl

#Region "Helper Functions"
    ''' <summary>
    ''' Creates each missing view model object (recipient, filer, address, phone) just before its
    ''' properties are set, so no assignment hits Nothing.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If

        ' If the filer table is empty, only the recipient view model is ensured and the payer
        ' boxes keep whatever they already showed.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then


            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If

            ' The table holds the tax ID encrypted, so it is decrypted before it reaches both the
            ' view model and the text box.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()

            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a space, so an empty EntityName2 leaves a
            ' trailing space in the box.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo
            End If

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()


            Dim vCountry As String = ""
            ' The comparison is case-insensitive, so "us" also counts as domestic. With US the
            ' line reads "Austin, TX 78701". Any other code inserts the name from Vm.GetCountry
            ' between commas after the state and a space, giving "City, ST , Name, Postal".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                vCountry = ", " & Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) & ", "
            Else
                vCountry = ""
            End If

            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + " " + vCountry + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()
            ' CInt throws if the filerId column holds empty or non-numeric text, so this
            ' assignment expects a numeric id.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
        End If

    End Sub

    ''' <summary>
    ''' Clears only the recipient's name, federal number, address and company boxes; payer fields
    ''' and tax amounts stay as they are.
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
#End Region

#Region "Events"


    ''' <summary>
    ''' Acts only when the box becomes checked. Choosing No unchecks it again, which raises this
    ''' event once more, but that pass does nothing because Checked is False.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked = True Then
            Dim msg = MsgBox("Are you sure you want to delete this 1099-DIV transaction?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "1099-DIV")
            If msg = MsgBoxResult.Yes Then
                Me.Delete()
                ' Expects the control to sit on a DataList form, whose recipient list is refreshed
                ' and whose Save button is disabled after the delete.
                Dim fDataList = TryCast(ParentForm, DataList)
                fDataList.CollectingRecipients()
                Me.ResetTaxData()
                Me.BChange = False
                fDataList.IrsForm1099DivUc1.Enabled = False
                fDataList.btnSave.Enabled = False
            Else
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub


    ''' <summary>
    ''' The warning shows on entering the second state box only when the first state and its ID are
    ''' both filled.
    ''' </summary>
    Private Sub txtState2_Enter(sender As Object, e As EventArgs) Handles txtState2.Enter
        If txtState1.Text.Trim <> "" Then
            If txtStateIDNo1.Text.Trim <> "" Then
                MsgBox(Vm.SecondStateDataMessage(), vbCritical, "1099-DIV")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every key release and overwrites the ID box whenever the typed code matches a stored
    ''' state for this payer. The same lookup runs twice.
    ''' </summary>
    Private Sub txtState1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState1.KeyUp
        Dim oState = New StateCodeVm()


        If oState.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
            txtStateIDNo1.Text = oState.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString.Trim
        End If

    End Sub

    Private Sub txtState2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState2.KeyUp
        Dim oState = New StateCodeVm()

        If oState.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
            txtStateIDNo2.Text = oState.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString.Trim
        End If

    End Sub

    ''' <summary>
    ''' Checking clears the tax data for a correction and shows the CorrectMessage dialog modally.
    ''' Unchecking reloads the saved tax data only when a transaction id exists. Handling Click
    ''' rather than CheckedChanged keeps the code-side Checked = False from re-entering this
    ''' handler.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click


        If chkIsCorrected.Checked = True Then
            ResetTaxDataForCorrection()
            Dim cMessage As New CorrectMessage
            cMessage.ShowDialog(Me)
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' If the code has no stored state for this payer, the box is cleared and the StateId dialog
    ''' opens so the payer's list can be built.
    ''' </summary>
    Private Sub txtState1_Leave(sender As Object, e As EventArgs) Handles txtState1.Leave
        If txtState1.Text.Trim <> "" Then
            Dim oState = New StateCodeVm()
            If oState.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", vbInformation, "State ID List")
                txtState1.Text = ""

                Dim fState As New StateId(_payerId)
                fState.ShowDialog(Me)
                fState.Dispose()
            End If

            ' Unlike the KeyUp handler, this fills the ID only when the ID box is blank, so an ID
            ' the user typed is kept.
            If oState.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
                If txtStateIDNo1.Text.Trim = "" Then
                    txtStateIDNo1.Text = oState.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString.Trim
                End If
            End If

        End If
    End Sub

    Private Sub txtState2_Leave(sender As Object, e As EventArgs) Handles txtState2.Leave
        If txtState2.Text.Trim <> "" Then
            Dim oState = New StateCodeVm()
            If oState.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", vbInformation, "State ID List")
                txtState2.Text = ""

                Dim fState As New StateId(_payerId)
                fState.ShowDialog(Me)
                fState.Dispose()
            End If

            If oState.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
                If txtStateIDNo2.Text.Trim = "" Then
                    txtStateIDNo2.Text = oState.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString.Trim
                End If
            End If

        End If
    End Sub


    ''' <summary>
    ''' Only warns when a non-blank ID differs from the stored ID for the second state; the typed
    ''' value is left unchanged.
    ''' </summary>
    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateIDNo2.Leave

        Dim oState = New StateCodeVm()
        If oState.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
            If txtStateIDNo2.Text.Trim <> "" And txtStateIDNo2.Text.Trim <> oState.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString.Trim Then
                MsgBox("Please use the same State ID for this state.", vbExclamation, "State ID")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Empty text is skipped; otherwise the account number is replaced by its alphanumeric-only
    ''' form when focus leaves.
    ''' </summary>
    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then txtAccountNumber.Text = StringUtil.AlphaNumericOnly(txtAccountNumber.Text)
    End Sub
#End Region

End Class
