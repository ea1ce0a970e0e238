' Event handlers for a W-2 entry user control that open the payer, recipient and state ID dialogs
' and then reload the control from the view model. Recipient clicks either add a recipient, when
' the name and city fields are blank, or edit the current one. The parent DataList grids are then
' rebuilt and a row is reselected using the indices saved in _fillNum and _readyFillNum. Payer
' clicks edit the filer and reload both parties, or reset to a blank recipient. The state code
' handlers look up the state ID for the current _payerId and warn when a typed ID differs from the
' stored one.
Imports LanraNix.TaxSoftware
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Partial Public Class IrsFormw2Uc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Vm.TransId decides which grid is in play. An empty id means the not-ready grid and sets
    ''' _fillNum, falling back to row 0 when no cell is current. Otherwise the ready grid's current
    ''' row goes into _readyFillNum. These indices are used at the end of the handler to reselect
    ''' the same row after the grids are rebuilt.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click, txtRecipientNameSuffix.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtRecipientAddressCityStateZip.Click, txtRecipientSSN.Click
        Dim form As DataList = TryCast(ParentForm, DataList)

        If String.IsNullOrEmpty(Vm.TransId) Then
            If form.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = form.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If

        Else
            _readyFillNum = form.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex

        End If
        ' A blank last name together with a blank city/state/zip is taken to mean that no
        ' recipient is loaded. In that case a Filer dialog is opened with no recipient view model,
        ' so it creates a new W-2 recipient for the current parent filer.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            Dim filerForm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.Fw2Recipient)
            filerForm.CheckSave = "save"
            filerForm.FormLink = True
            filerForm.StartPosition = FormStartPosition.CenterParent
            ' Any result other than Cancel refreshes the grid lists, clears the payer and
            ' recipient boxes and disables the control until a row is chosen again.
            If filerForm.ShowDialog() <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()

                ResetPayerAndRecipientData()

                Enabled = False
            End If
            ' After the dialog closes, CheckSave is switched to "return" and SaveData is called.
            ' If the collection it returns has any items, the handler stops there. Otherwise the
            ' grids are rebuilt and the first not-ready row is loaded.
            filerForm.CheckSave = "return"
            Dim saveCount As Integer = filerForm.SaveData().Count
            filerForm.Dispose()
            If saveCount <> 0 Then Exit Sub

            form.CollectingRecipients()

            ' With an empty grid there is no row to load, so the control keeps whatever state the
            ' steps above left it in.
            If form.dgvRecipFormsNotReadyForFiling.Rows.Count <= 0 Then Exit Sub

            ' Column 0 of the selected row holds the recipient id, which is used both for
            ' Vm.RecipientId and for the data lookup. The current cell is moved to column 1 of row
            ' 0 so that it matches the selection.
            form.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
            ' Estimated form No,please pass correct value
            Dim recipientId = form.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
            Vm.RecipientId = CInt(form.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
            form.dgvRecipFormsNotReadyForFiling.CurrentCell = form.dgvRecipFormsNotReadyForFiling.Item(1, 0)
            Vm.RetrieveRecipientData(recipientId, form.SelectedFiler.Id)
            FillData()
            Exit Sub
        End If

        'New W-2 FRom ADD Button
        Dim vmRecipientVm As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
        ' Edit path: a RecipientVm for the current Vm.RecipientId is handed to the Filer dialog so
        ' that it edits the existing recipient. The dialog result is ignored, and the data is
        ' reloaded in every case.
        Dim recFiler As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, vmRecipientVm, Filer.EntityTypeEnum.Fw2Recipient)
        recFiler.FormLink = True
        recFiler.ShowDialog()
        recFiler.Dispose()

        ' Payer and recipient are both re-read by the ids of the current recipient and its parent
        ' filer before FillData redraws the boxes. This happens before CollectingRecipients
        ' rebuilds the grids.
        Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
        FillData()
        form.CollectingRecipients()
        ' The row remembered at the top is selected again. For the ready grid, the recipient is
        ' also reloaded from that row's column 0. For example, if ready row 2 was current on
        ' entry, row 2 is reselected and its id is loaded. The not-ready branch only selects the
        ' row and does not reload anything.
        If Not String.IsNullOrEmpty(Vm.TransId) Then
            form.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
            form.dgvRecipFormsReadyForFiling.CurrentCell = form.dgvRecipFormsReadyForFiling.Item(1, _readyFillNum)
            Dim recipientId = form.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
            Vm.RecipientId = CInt(form.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
            Vm.RetrieveRecipientData(recipientId, form.SelectedFiler.Id)
            FillData()
        Else
            form.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
        End If
    End Sub
    ''' <summary>
    ''' Opens a Filer dialog on a fresh FilerVm built from the current parent filer id, so the payer
    ''' can be edited.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click, txtFilerEIN.Click
        ' Create view model
        Dim VmFiler As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim filerForm As New Filer(_currMdiHostVm, VmFiler, Nothing, Filer.EntityTypeEnum.FFiler)


        '16290 Other/1120 Payer Combobox
        ' to add list item in combobox from enum
        filerForm.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        ' Each combo is bound to the key/value pairs from the enum descriptions: Value is shown
        ' and Key is the selected value. Both bindings are made before GetData runs, so the lists
        ' are already populated when the dialog loads the filer.
        filerForm.cboKindOfPayer.DisplayMember = "Value"
        filerForm.cboKindOfPayer.ValueMember = "Key"

        ' to add list item in combobox from enum
        filerForm.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        filerForm.cboKindOfEmployer.DisplayMember = "Value"
        filerForm.cboKindOfEmployer.ValueMember = "Key"


        filerForm.GetData()

        filerForm.StartPosition = FormStartPosition.CenterParent
        filerForm.ShowDialog(Me)
        filerForm.Dispose()

        ' This check tests the first name, while Recipient_Click tests the last name. When first
        ' name and city/state/zip are blank, no recipient is shown, so the control is reset to a
        ' new entry for this payer rather than reloading a recipient.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Exit Sub
        End If
        Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
        FillData()
    End Sub
    ''' <summary>
    ''' Loads the payer by id and clears the recipient and tax fields. The id is stored in _payerId,
    ''' which every state ID lookup below filters by. BChange is cleared and the control is
    ''' re-enabled. The ByRef argument is only read, never assigned.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Only row 0 of the shared BaseIrsFormVm.DtFiler table is used. When the table is empty, the
    ''' only effect is creating an empty RecipientVm if none exists. Missing parent filer, address
    ''' and phone objects are created before they are written to.
    ''' </summary>
    Private Sub FillPayerData()
        ' update existing Filer details to controls 
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            'If vmFiler can be Nothing then instantiate it.
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If
            ' Fill the Filer (State/MD/FEIN/EFIN/PIN/Phone/Address..etc.,)
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtFilerEIN.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a space, so an empty EntityName2 leaves a
            ' trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            If Vm.CurrRecipientVm.ParentFilerVm.EntityAddress Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.EntityAddress = New AddressInfo()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            Dim cc As String = ""
            ' The country test ignores case. A US address shows as "City, ST 12345". For any other
            ' code, the country name is inserted between commas. For example, Toronto, ON, country
            ' CA and postal code M5V give "Toronto, ON , " followed by the country name, then ",
            ' M5V".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) <> "US" Then
                cc = ", " + Vm.GetCountry(Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.CountryCode) + ", "
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.StateOrProvince + " " + cc + Vm.CurrRecipientVm.ParentFilerVm.EntityAddress.PostalCode
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            '16290
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            ' The payer and employer kinds are copied as plain strings, and the filer Id is taken
            ' from the filerId column, replacing any Id the view model held.
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()
        End If
    End Sub

    ''' <summary>
    ''' Clears only the recipient boxes; the payer boxes are left as they are, and tax amounts are
    ''' cleared separately by ResetTaxData.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()

        txtRecipientSSN.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Only checking the box acts. Answering Yes deletes the transaction, rebuilds the grids,
    ''' clears the tax fields and disables both the control and the Save button. Answering No
    ''' unchecks the box; that fires this handler again, but with Checked false it does nothing.
    ''' </summary>
    Private Sub cbIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles cbIsVoid.CheckedChanged
        If cbIsVoid.Checked Then 'If checked, delete the transaction
            Dim bYesNo As Integer

            bYesNo = MsgBox("Are you sure you want to delete this W-2 transaction?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "W-2")
            If bYesNo = MsgBoxResult.Yes Then
                Delete()
                Dim form As DataList = TryCast(ParentForm, DataList)
                form.CollectingRecipients()
                ResetTaxData()
                BChange = False
                form.UcIrsFormW2.Enabled = False
                form.btnSave.Enabled = False
            Else
                cbIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    ''' <summary>
    ''' On every key press the typed code is looked up for _payerId. When a match exists, the state
    ''' ID box is overwritten with the trimmed StateID from the first row.
    ''' </summary>
    Private Sub txtStateCode1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateCode1.KeyUp
        '20155 Show Head1 State ID 1/2 when finding W2 transaction

        Dim objVm As New StateCodeVm
        If objVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
            txtStateId1.Text = objVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString().Trim()
        End If



    End Sub

    ''' <summary>
    ''' Same lookup as for the first state pair, applied to the second code and ID boxes.
    ''' </summary>
    Private Sub txtStateCode2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateCode2.KeyUp
        '20155 Show Head1 State ID 1/2 when finding W2 transaction
        Dim objVm As New StateCodeVm
        If objVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
            txtStateId2.Text = objVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)("StateID").ToString().Trim()
        End If


    End Sub

    ''' <summary>
    ''' A non-blank code with no entry for this payer triggers a message, clears the code and opens
    ''' the StateId dialog for the payer. The second lookup uses the current code text and fills the
    ''' ID only when the ID box is blank, so an ID the user typed is kept.
    ''' </summary>
    Private Sub txtStateCode1_Leave(sender As Object, e As EventArgs) Handles txtStateCode1.Leave
        '20155
        If txtStateCode1.Text.Trim <> "" Then
            Dim objVm As New StateCodeVm
            If objVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", vbInformation, "State ID List")
                txtStateCode1.Text = ""
                Dim StIdfrm = New StateId(_payerId)
                StIdfrm.ShowDialog(Me)
                StIdfrm.Dispose()

            End If
            If objVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
                If txtStateId1.Text.Trim = "" Then
                    txtStateId1.Text = objVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString().Trim()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' When the stored state has an ID, a non-blank ID that differs after trimming only raises a
    ''' warning; the typed value is left in place.
    ''' </summary>
    Private Sub txtStateId1_Leave(sender As Object, e As EventArgs) Handles txtStateId1.Leave

        '20155
        Dim objVm As New StateCodeVm
        If objVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
            If txtStateId1.Text.Trim <> "" And txtStateId1.Text.Trim <> objVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString().Trim() Then
                MsgBox("Please use the same State ID for this state.", vbExclamation, "State ID")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rules as the first code's Leave handler, applied to the second state pair.
    ''' </summary>
    Private Sub txtStateCode2_Leave(sender As Object, e As EventArgs) Handles txtStateCode2.Leave
        '20155
        If txtStateCode2.Text.Trim <> "" Then
            Dim objVm As New StateCodeVm
            If objVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", vbInformation, "State ID List")
                txtStateCode2.Text = ""
                Dim StIdfrm = New StateId(_payerId)
                StIdfrm.ShowDialog(Me)
                StIdfrm.Dispose()
            End If
            If objVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
                If txtStateId2.Text.Trim = "" Then
                    txtStateId2.Text = objVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)("StateID").ToString().Trim()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same warning as for the first ID, checked against the second state code.
    ''' </summary>
    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateId2.Leave
        Dim objVm As New StateCodeVm
        If objVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
            If txtStateId2.Text.Trim <> "" And txtStateId2.Text.Trim <> objVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)("StateID").ToString().Trim() Then
                MsgBox("Please use the same State ID for this state.", vbExclamation, "State ID")
            End If
        End If

    End Sub

    Private Sub txtSSWages_TextChanged(sender As Object, e As EventArgs) Handles txtSSWages.TextChanged

    End Sub

    Private Sub txtWages_TextChanged(sender As Object, e As EventArgs) Handles txtWages.TextChanged

    End Sub

End Class
