' The partial user control fills a Form 5498 entry screen from the first row of a tax table, wires
' change, leave and key handlers to its boxes, and opens payer and recipient dialogs when their
' display boxes are clicked. FillTaxData copies stored values into the controls, and
' SetEventHandlers routes edits to shared handlers while keeping the four account-type check boxes
' mutually exclusive. After a dialog closes, the view model reloads payer and recipient data,
' FillData repaints the control, and the parent DataList grid selection is restored from _fillNum
' or _readyFillNum. The RMD date box imitates a masked input with a gray placeholder and slashes
' it inserts itself.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.EfileService
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm5498Uc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Reads only row 0 of DtTax. When the table is empty nothing is touched, so the controls keep
    ''' whatever they showed before. If SetEventHandlers has already run, each assignment here also
    ''' raises the attached TextChanged or CheckedChanged handlers.
    ''' </summary>
    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then

            ' Void can only be toggled once a stored record has been loaded.
            chkIsVoid.Enabled = True

            ' CBool throws on a DBNull value, so IsCorrected, IsVoid and the other flag columns
            ' must hold real booleans.
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            Vm.RecipientId = (BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            ' TransId comes from the ClientId column. Recipient_Click treats an empty TransId as
            ' "not ready for filing" when it picks which grid to use.
            Vm.TransId = (BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString())
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)

            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString().Trim
            txtAmtIraContributions.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtIraContributions").ToString())
            txtAmtRollover.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtRollover").ToString())
            txtAmtRothIraConversion.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtRothIraConversion").ToString())
            txtAmtRecharacterized.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtRecharacterized").ToString())
            txtAmtFairMarket.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtFairMarket").ToString())
            txtAmtLifeInsurance.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtLifeInsurance").ToString())

            chkIsIRA.Checked = CBool(BaseIrsFormVm.DtTax.Rows(0)("IsIRA"))
            chkIsSEP.Checked = CBool(BaseIrsFormVm.DtTax.Rows(0)("IsSEP"))
            chkIsSIMPLE.Checked = CBool(BaseIrsFormVm.DtTax.Rows(0)("IsSIMPLE"))
            chkIsRothIRA.Checked = CBool(BaseIrsFormVm.DtTax.Rows(0)("IsRothIRA"))

            txtAmtSEP.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtSEP").ToString())
            txtAmtSIMPLE.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtSIMPLE").ToString())
            txtAmtRothIRA.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtRothIRA").ToString())

            chkIsRMD.Checked = CBool(BaseIrsFormVm.DtTax.Rows(0)("IsRMD"))
            ' A DBNull date turns into an empty string through ToString, so a null DateRMD leaves
            ' the box as it was. Any other value must parse with CDate or an exception is raised.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("DateRMD").ToString()) Then
                ' The formatted value has eight digits, so the slash logic in dptDateRMD_KeyUp
                ' (which fires on 2 or 4 digits) adds nothing when this text is assigned.
                dptDateRMD.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("DateRMD").ToString()).ToString("MM/dd/yyyy")
            End If
            txtAmtRMD.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtRMD").ToString())


            txtAmtPostponed.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtPostponed").ToString())
            txtYearPostponed.Text = BaseIrsFormVm.DtTax.Rows(0)("YearPostponed").ToString()
            txtCodePostponed.Text = BaseIrsFormVm.DtTax.Rows(0)("CodePostponed").ToString().Trim

            txtAmtRepayments.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtRepayments").ToString())
            txtCodeRepayments.Text = BaseIrsFormVm.DtTax.Rows(0)("CodeRepayments").ToString().Trim

            txtAmtAssetFairMarket.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtAssetFairMarket").ToString())
            txtCodeAsset.Text = BaseIrsFormVm.DtTax.Rows(0)("CodeAsset").ToString().Trim

            ' Overrides the gray placeholder color that SetNewViewModelByBtn sets.
            dptDateRMD.ForeColor = Color.Black
        End If

    End Sub
    ''' <summary>
    ''' AddHandler adds a further subscription on every call, so calling this twice would run each
    ''' handler twice per event. It must be called only once per control instance.
    ''' </summary>
    Private Sub SetEventHandlers()
        ' The four account-type boxes also get CheckBox7_Checked further down. Handlers run in the
        ' order they were attached, so CheckBox_CheckedChanged runs first on each change.
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsIRA.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSEP.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSIMPLE.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsRothIRA.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsRMD.CheckedChanged, AddressOf CheckBox_CheckedChanged

        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtIraContributions.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRollover.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRothIraConversion.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRecharacterized.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFairMarket.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtLifeInsurance.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtSEP.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtSIMPLE.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRothIRA.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRMD.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtPostponed.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtYearPostponed.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCodePostponed.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRepayments.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCodeRepayments.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtAssetFairMarket.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCodeAsset.TextChanged, AddressOf TextBox_TextChanged


        ' Only the three code boxes are uppercased on leave.
        AddHandler txtCodePostponed.Leave, AddressOf StateBox_Leave
        AddHandler txtCodeRepayments.Leave, AddressOf StateBox_Leave
        AddHandler txtCodeAsset.Leave, AddressOf StateBox_Leave

        ' Every amount box shares AmtBox_Leave; the year and code boxes are not included.
        AddHandler txtAmtIraContributions.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRollover.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRothIraConversion.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRecharacterized.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFairMarket.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtLifeInsurance.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtSEP.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtSIMPLE.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRothIRA.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRMD.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtPostponed.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRepayments.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtAssetFairMarket.Leave, AddressOf AmtBox_Leave

        'Only one of the account type checkboxes can be checked

        AddHandler chkIsIRA.CheckedChanged, AddressOf CheckBox7_Checked
        AddHandler chkIsSEP.CheckedChanged, AddressOf CheckBox7_Checked
        AddHandler chkIsSIMPLE.CheckedChanged, AddressOf CheckBox7_Checked
        AddHandler chkIsRothIRA.CheckedChanged, AddressOf CheckBox7_Checked

    End Sub

    ''' <summary>
    ''' CType throws if the sender is not a TextBox. Only the code boxes attach this handler.
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As EventArgs)
        'This is to convert State box contents to uppercase when it leaves the state box.
        Dim tempTextBox As TextBox = CType(sender, TextBox)
        Dim tempValue As String
        tempValue = tempTextBox.Text
        tempTextBox.Text = UCase(tempValue)
    End Sub


    ''' <summary>
    ''' The handler is attached to the control itself and to every amount box plus the year box. It
    ''' filters characters as they are typed.
    ''' </summary>
    Private Sub IrsForm5498UC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress,
        txtAmtRMD.KeyPress, txtAmtLifeInsurance.KeyPress, txtAmtIraContributions.KeyPress,
        txtAmtRothIRA.KeyPress, txtAmtRollover.KeyPress, txtAmtFairMarket.KeyPress, txtAmtRothIraConversion.KeyPress,
        txtAmtAssetFairMarket.KeyPress, txtAmtRecharacterized.KeyPress, txtAmtRepayments.KeyPress, txtAmtPostponed.KeyPress,
        txtAmtSIMPLE.KeyPress, txtAmtSEP.KeyPress, txtYearPostponed.KeyPress
        ' Digits, backspace and the period pass through. Any other key is swallowed by setting
        ' Handled. For example, "-" or "A" never appears, while "5" and "." do. The year box
        ' accepts "." as well.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A click on any recipient display box remembers the current grid row and then branches. If
    ''' both the last name and the city/state/zip are empty, a new recipient is created; otherwise
    ''' the current one is edited.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientNameSuffix.Click,
    txtRecipientNameFirst.Click, txtRecipientNameLast.Click, txtRecipientNameMiddleInitial.Click, txtRecipientAddressLine1.Click,
    txtRecipientAddressLine2.Click, txtRecipientAddressCityStateZip.Click,
    txtFederalNum.Click

        Dim dataListTemp As DataList
        Dim varRecipientId As Object
        Dim newRecipientVmTemp As RecipientVm

        ' TryCast yields Nothing when the parent form is not a DataList, and the member access
        ' below would then throw. The control must therefore be hosted in a DataList.
        dataListTemp = TryCast(Me.ParentForm, DataList)

        ' An empty TransId selects the not-ready grid and a filled one selects the ready grid. The
        ' saved row index is 0 when that grid has no current cell.
        If String.IsNullOrEmpty(Vm.TransId) Then
            'Unreadywillnum
            If dataListTemp.DgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = dataListTemp.DgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            'Readywillnum
            If dataListTemp.DgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then
                _readyFillNum = 0
            Else
                _readyFillNum = dataListTemp.DgvRecipFormsReadyForFiling.CurrentCell.RowIndex
            End If
        End If
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then

            ' Create mode: no recipient view model is passed, and CheckSave is set to "save".
            Dim newFilerForm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm,
                               Nothing, Filer.EntityTypeEnum.F1099Recipient) With {
                    .CheckSave = "save",
                    .StartPosition = FormStartPosition.CenterParent
                }

            Dim result As DialogResult = newFilerForm.ShowDialog()
            ' Any result other than Cancel refreshes the recipient lists, resets the payer and
            ' recipient display, and disables this control until SetNewViewModelByBtn enables it
            ' again.
            If result <> DialogResult.Cancel Then
                TryCast(Me.ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False

            End If

            ' After the dialog closes, CheckSave is switched to "return" and SaveData is called.
            ' The control acts only when the returned collection's Count is zero.
            newFilerForm.CheckSave = "return"
            Dim saveCount As Integer = newFilerForm.SaveData().Count
            newFilerForm.Dispose()
            If saveCount = 0 Then

                dataListTemp.CollectingRecipients()
                ' Selects the first not-ready row and reads the recipient id from its first cell.
                ' The CType to Integer throws if that cell cannot be converted. CurrentCell is set
                ' to column 1 of row 0 before the data is reloaded.
                If dataListTemp.DgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    dataListTemp.DgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    varRecipientId = dataListTemp.DgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = CType(dataListTemp.DgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value, Integer)
                    dataListTemp.DgvRecipFormsNotReadyForFiling.CurrentCell = dataListTemp.DgvRecipFormsNotReadyForFiling(1, 0)
                    Vm.RetrieveRecipientData(varRecipientId, dataListTemp.SelectedFiler.Id)
                    FillData()
                    Return
                End If
            End If
        Else

            ' Edit mode: a RecipientVm is built for the current RecipientId, and the reload below
            ' happens whatever the dialog returns.
            newRecipientVmTemp = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim newRecipientForm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm,
                               newRecipientVmTemp, Filer.EntityTypeEnum.F1099Recipient)
            newRecipientForm.ShowDialog()
            newRecipientForm.Dispose()

            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            dataListTemp.CollectingRecipients()

            ' Rows(_readyFillNum) requires that the remembered index still exists after
            ' CollectingRecipients rebuilt the grid. For example, an index of 3 needs at least
            ' four rows.
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                dataListTemp.DgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                dataListTemp.DgvRecipFormsReadyForFiling.CurrentCell = dataListTemp.DgvRecipFormsReadyForFiling(1, _readyFillNum)
                varRecipientId = dataListTemp.DgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = CType(dataListTemp.DgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value, Integer)
                Vm.RetrieveRecipientData(varRecipientId, dataListTemp.SelectedFiler.Id)
                FillData()
                Return
            Else
                ' On the not-ready path only the row is highlighted. No recipient data is reloaded
                ' from it.
                dataListTemp.DgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If
    End Sub


    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerName.Click, txtFilerPhone.Click,
        txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtTaxpayerNo.Click
        ' Builds a FilerVm for the parent filer of the current recipient and opens it in payer
        ' mode.
        Dim filerVmTemp = New FilerVm(_currMdiHostVm,
       Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim newPayerForm As New Filer(_currMdiHostVm, filerVmTemp,
                          Nothing, Filer.EntityTypeEnum.FFiler)
        ' Both combos are bound to Key/Value pairs of enum descriptions before GetData is called.
        With newPayerForm.cboKindOfPayer
            .DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
            .DisplayMember = "Value"
            .ValueMember = "Key"
        End With
        With newPayerForm.cboKindOfEmployer
            .DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
            .DisplayMember = "Value"
            .ValueMember = "Key"
        End With


        newPayerForm.GetData()

        newPayerForm.StartPosition = FormStartPosition.CenterParent
        newPayerForm.ShowDialog(Me)
        newPayerForm.Dispose()

        ' With no recipient first name shown, the screen falls back to a payer-only view instead
        ' of reloading recipient data.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) = True Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Return
        End If
        Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
        FillData()
    End Sub
    ''' <summary>
    ''' Loads the payer, clears the recipient and tax fields, stores the payer id and restores the
    ''' date placeholder. Setting Enabled undoes the disable done in Recipient_Click. The ByRef
    ''' argument is only read.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        ' The placeholder raises TextChanged, and dptDateRMD_KeyUp then turns the text black.
        ' Setting the gray color on the next line, after this one, is what keeps it gray.
        dptDateRMD.Text = "MM/DD/YYYY"
        dptDateRMD.ForeColor = Color.Gray

        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Unchecking the other boxes raises their CheckedChanged, but Checked is then False, so the
    ''' handler does nothing for them and cannot recurse. Matching is done by the Name string, so
    ''' renaming a check box breaks this.
    ''' </summary>
    Private Sub CheckBox7_Checked(sender As Object, e As EventArgs)
        'Only one of the account type checkboxes can be checked

        Dim tempCheckBox As CheckBox = CType(sender, CheckBox)

        If tempCheckBox.Checked Then

            If tempCheckBox.Name = "chkIsIRA" Then
                chkIsSEP.Checked = False
                chkIsSIMPLE.Checked = False
                chkIsRothIRA.Checked = False
            End If

            If tempCheckBox.Name = "chkIsSEP" Then
                chkIsIRA.Checked = False
                chkIsSIMPLE.Checked = False
                chkIsRothIRA.Checked = False
            End If

            If tempCheckBox.Name = "chkIsSIMPLE" Then
                chkIsIRA.Checked = False
                chkIsSEP.Checked = False
                chkIsRothIRA.Checked = False
            End If

            If tempCheckBox.Name = "chkIsRothIRA" Then
                chkIsIRA.Checked = False
                chkIsSEP.Checked = False
                chkIsSIMPLE.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handler runs on TextChanged and reaches sender late-bound. It is
    ''' skipped when the last key was code 8 (Keys.Back) or the text is empty. Otherwise it appends
    ''' "/" once the box holds 2 or 4 digits: typing "12" becomes "12/", and "12/34" becomes
    ''' "12/34/".
    ''' </summary>
    Private Sub dptDateRMD_KeyUp(sender As Object, e As EventArgs) Handles dptDateRMD.TextChanged
        If _changeCode = 8 Or String.IsNullOrEmpty(sender.text) Then
        Else
            dptDateRMD.ForeColor = Color.Black
            If Replace(sender.text, "/", "").Length = 2 Or
                Replace(sender.text, "/", "").Length = 4 Then
                ' This reads as (last character = "/") = False, so a slash is appended only when
                ' the text does not already end in one.
                If sender.text.Substring(sender.Text.Length - 1) = "/" = False Then
                    sender.Text += "/"
                    ' Moves the caret to the end so typing continues after the inserted slash.
                    sender.SelectionStart = Len(sender.text)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyDown fires before the resulting TextChanged, so the handler above sees the key that
    ''' caused the change.
    ''' </summary>
    Private Sub dptDateRMD_KeyDown(sender As Object, e As KeyEventArgs) Handles dptDateRMD.KeyDown
        _changeCode = e.KeyCode
    End Sub

    Private Sub dptDateRMD_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dptDateRMD.Click
        ' Clicking clears the placeholder. In either branch the text is turned black.
        If dptDateRMD.Text = "MM/DD/YYYY" Then
            dptDateRMD.Text = ""
            dptDateRMD.ForeColor = Color.Black
        Else
            dptDateRMD.ForeColor = Color.Black
        End If
    End Sub
End Class
