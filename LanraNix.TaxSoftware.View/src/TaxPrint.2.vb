' Drives the tax-form print dialog: the constructor builds one print view model per supported
' form, all sharing the MDI host view model, and then picks ACA or TFP labelling. CopyVmToView
' loads filers into the payer combo. Choosing a payer sets txtCompID, replays the tax-form change
' handler and then calls SetupTaxPrintUi. SetupTaxPrintUi loads W-3, 1096 or W-3c transmittal data
' for that company id and sets which buttons are enabled. txtCompID must be set before any
' retrieval, because every view model call reads it. Most combo boxes reject typed keys, and the
' state combos reload W-3 totals or W-3c state details.
Imports System.ComponentModel
Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports Microsoft.Reporting.WinForms

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    Public WithEvents opt2 As System.Windows.Forms.RadioButton
    Public WithEvents opt1 As System.Windows.Forms.RadioButton
    Public WithEvents optB2 As System.Windows.Forms.RadioButton
    Public WithEvents optC As System.Windows.Forms.RadioButton
    Public WithEvents optB As System.Windows.Forms.RadioButton
    Public WithEvents optA As System.Windows.Forms.RadioButton
    Public WithEvents optD As System.Windows.Forms.RadioButton
    Public WithEvents cbNEC As System.Windows.Forms.ComboBox
    Public WithEvents lbNEC As System.Windows.Forms.Label

    Public Property StrFormLink As String

    ''' <summary>
    ''' Controls are created first, so the radio button states read below are the designer values.
    ''' The host view model is kept for later handlers and passed to every per-form print view
    ''' model.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As MdiHostVm, Optional ByVal currentFiler As FilerVm = Nothing, _
                   Optional ByVal formType As String = Nothing)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
        _currFilerVm = currentFiler
        _formType = formType
        _vm1098 = New PrintTax1098(currentMdiHostVm)
        _vm1098E = New PrintTax1098E(currentMdiHostVm)
        _vm1098T = New PrintTax1098T(currentMdiHostVm)
        _vm1099A = New PrintTax1099A(currentMdiHostVm)
        _vm1099B = New PrintTax1099B(currentMdiHostVm)
        _vm1099C = New PrintTax1099C(currentMdiHostVm)
        _vm1099Cap = New PrintTax1099Cap(currentMdiHostVm)
        _vm1099Div = New PrintTax1099Div(currentMdiHostVm)
        _vm1099G = New PrintTax1099G(currentMdiHostVm)
        _vm1099Int = New PrintTax1099Int(currentMdiHostVm)
        _vm1099Ltc = New PrintTax1099Ltc(currentMdiHostVm)
        _vm1099Misc = New PrintTax1099Misc(currentMdiHostVm)
        _vm1099OId = New PrintTax1099Oid(currentMdiHostVm)
        _vm1099Patr = New PrintTax1099Patr(currentMdiHostVm)
        _vm1099Q = New PrintTax1099Q(currentMdiHostVm)
        _vm1099R = New PrintTax1099R(currentMdiHostVm)
        _vm1099S = New PrintTax1099S(currentMdiHostVm)
        _vm1099Sa = New PrintTax1099Sa(currentMdiHostVm)
        _vmW2G = New PrintTaxW2G(currentMdiHostVm)
        _vm3921 = New PrintTax3921(currentMdiHostVm)
        _vm3922 = New PrintTax3922(currentMdiHostVm)
        _vm5498 = New PrintTax5498(currentMdiHostVm)
        _vm5498Esa = New PrintTax5498Esa(currentMdiHostVm)
        _vm5498Sa = New PrintTax5498Sa(currentMdiHostVm)
        _vmw2 = New PrintTaxW2(currentMdiHostVm)
        _vmw3 = New PrintTaxW3(currentMdiHostVm)
        _vmw3C = New PrintTaxW3C(currentMdiHostVm)
        _vmw2C = New PrintTaxW2C(currentMdiHostVm)
        _vm1096 = New PrintTax1096(currentMdiHostVm)
        _vm1095B = New PrintTax1095B(currentMdiHostVm)
        _vm1095C = New PrintTax1095C(currentMdiHostVm)
        _vm1094B = New PrintTax1094B(currentMdiHostVm)
        _vm1094C = New PrintTax1094C(currentMdiHostVm)
        ' This instance gets no host view model; the handlers shown here use it only for display
        ' strings such as the select-all caption.
        _vm = New PrintTaxForms()
        _testPrint = New PopupMessageVm()

        ' A product name containing "ACA" always uses ACA labels. Otherwise TFP labels are set up
        ' first and replaced by ACA labels if any 1094/1095 option is already checked.
        If _currMdiHostVm.TaxSoftware.Contains("ACA") Then
            LabelPrintAca()
            CopySelectionForAca(True)
        Else
            LabelPrintTfp()
            CopySelectionForAca(False)
            If opt1095B.Checked OrElse opt1095C.Checked OrElse opt1094B.Checked OrElse opt1094C.Checked Then
                LabelPrintAca()
                CopySelectionForAca(True)
            End If
        End If
    End Sub
    Public Sub CopyVmToView()
        ' Filers are reloaded when none are cached or when the rollover flag on BaseVm is set, so
        ' the combo never binds to a stale list.
        If _currMdiHostVm.Filers.Count = 0 OrElse BaseVm.BRollover Then
            _currMdiHostVm.GetFilers()
        End If
        txtSearch.Text = String.Empty
        Dim filersModiList = New BindingList(Of LanraNix.TaxSoftware.ViewModel.FilerVm)
        'Populate binding list with values from filter list
        ' so that user is able to select or deselect any filer in popup grid
        filersModiList.Add(New LanraNix.TaxSoftware.ViewModel.FilerVm())
        For Each filer In _currMdiHostVm.Filers
            filersModiList.Add(filer)
        Next
        ' The combo shows EntityName1 and yields Id as SelectedValue;
        ' cboPayer_SelectedIndexChanged copies that Id into txtCompID.
        cboPayer.DataSource = filersModiList
        cboPayer.DisplayMember = "EntityName1"
        cboPayer.ValueMember = "Id"
    End Sub
    'Supporting function for load
    Public Sub SetViewModel1096(ByRef formType As String, ByRef filerId As String, ByRef isCorrected As Boolean, Optional ByVal notEfileFiling As Integer = 2)
        isCorrected = False  'false indicates original data
        If chkCorrected.CheckState = CheckState.Checked Then
            isCorrected = True 'true indicates corrected data
        End If
        _vm1096.RetrieveTaxData(_taxFormTable, txtCompID.Text, isCorrected, GetFillingMethod())
    End Sub
    ''' <summary>
    ''' Totals and the state list are both fetched for the current company id before FillTaxDataW3
    ''' and LoadStatesW3 populate the controls from the view model.
    ''' </summary>
    Public Sub SetViewModelW3(ByRef filer As Integer, ByRef notEfileFiling As Integer)
        _vmw3.RetrieveTaxData(txtCompID.Text, notEfileFiling)
        _vmw3.RetrieveTaxStates(txtCompID.Text, notEfileFiling)
        FillTaxDataW3()
        LoadStatesW3()
    End Sub
    'Supporting function for load
    Public Sub SetViewModelW3C(ByRef filer As Integer, ByRef notEfileFiling As Integer)
        _vmw3C.RetrieveYearData(txtCompID.Text, notEfileFiling)
        LoadW3CYear()
    End Sub
    ''' <summary>
    ''' keyAscii is fixed at 0, so every key press becomes NUL and is marked handled; the value can
    ''' change only by picking from the list. The same pattern appears in the other KeyPress
    ''' handlers except cboPayer.
    ''' </summary>
    Private Sub cboForm2Alignment_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles cboForm2Alignment.KeyPress
        Dim keyAscii As Integer = 0
        eventArgs.KeyChar = Chr(keyAscii)
        If keyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cboLeftRight_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles cboLeftRight.KeyPress
        Dim keyAscii As Integer = 0
        eventArgs.KeyChar = Chr(keyAscii)
        If keyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cboLineUpDown_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles cboLineUpDown.KeyPress
        Dim keyAscii As Integer = 0
        eventArgs.KeyChar = Chr(keyAscii)
        If keyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A method change forces the preprinted option and replays the payer handler, so lists and
    ''' buttons are rebuilt for the new method.
    ''' </summary>
    Private Sub cboMethod_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles cboMethod.SelectedIndexChanged
        optPreprinted.Checked = True
        cboPayer_SelectedIndexChanged(cboPayer, New EventArgs())
    End Sub

    Private Sub cboMethod_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles cboMethod.KeyPress
        Dim keyAscii As Integer = 0
        eventArgs.KeyChar = Chr(keyAscii)
        If keyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the dialog for the chosen payer; a placeholder or empty selection instead clears
    ''' everything and returns early.
    ''' </summary>
    Private Sub cboPayer_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles cboPayer.SelectedIndexChanged
        Dim vmPrintTaxForms As PrintTaxForms = New PrintTaxForms
        ' Three texts count as "no payer": empty, the view model's select-payer prompt, or any
        ' text containing "Select Company".
        If (cboPayer.Text = "" Or cboPayer.Text = vmPrintTaxForms.SelectPayer Or cboPayer.Text.Contains("Select Company")) Then
            txtCompList.Text = vmPrintTaxForms.SelectPayer
            cboTaxForm.Text = vmPrintTaxForms.SelectTaxForm
            lstPayees.DataSource = Nothing
            lstPrinted.DataSource = Nothing
            lstPayees.Items.Clear()
            lstPrinted.Items.Clear()
            cmdPreview.Enabled = False
            cmdPrint.Enabled = False
            cmdUp.Enabled = False
            cmdDown.Enabled = False
            cmdSelectAll.Enabled = False
            txtSearch.Enabled = False
            lblMessage.Text = String.Empty
            ' This branch decides ACA from the window caption, whereas the constructor checks the
            ' host's product name.
            If Me.Text.Contains("ACA") Then
                LabelPrintAca()
                CopySelectionForAca(True)
            Else
                LabelPrintTfp()
                CopySelectionForAca(False)
            End If
            Exit Sub
        Else
            If cboPayer.Text <> "" Then
                ' Reuses the Leave handler to mirror the payer name into txtCompList.
                cboPayer_Leave(eventSender, eventArgs)
            End If
        End If
        ' SelectedValue is the filer Id (ValueMember), stored as text because all retrieval calls
        ' take txtCompID.Text.
        txtCompID.Text = cboPayer.SelectedValue.ToString()

        ' Replays the form-selection logic so the radio buttons, including optW2C, match
        ' cboTaxForm before they are tested below.
        cboTaxForm_SelectedValueChanged(cboTaxForm, Nothing) 'sets optW2 by calling radiobutton change event

        If (optW2C.Checked = True) Then
            fraYearW2C.Visible = True
            ' For W-2c the year frame is shown and the year list is loaded for this company before
            ' YearListW2C fills it.
            _vmw2C.RetrieveTaxYear(txtCompID.Text, 0)
            YearListW2C()
        Else
            fraYearW2C.Visible = False
        End If

        ' A sort still showing its prompt is replaced by SortingText, so a real sort order is
        ' always set before recipients are collected.
        If cboSort.Text = vmPrintTaxForms.SelectSortOption Then
            cboSort.Text = SortingText
        End If

        'this allows the selection of payer to retain the selected "cboTaxForm" 
        If cboTaxForm.Text <> vmPrintTaxForms.SelectTaxForm Then
            'resets all listboxes to null
            'these 2 reset events are used on both the payer + taxform change events
            ResetListboxes()
            ' Runs only when a real form is chosen. Listboxes and the 1094 button are reset before
            ' alignment and twip values are recalculated, and SetupTaxPrintUi runs last so it sees
            ' the cleared lists.
            ResetButton1094()
            DisplayFormAlignment()
            CalculateTwip()
            SetupTaxPrintUi()
        End If

    End Sub


    ''' <summary>
    ''' 1096 takes precedence: the W-3 and W-3c branches run only while opt1096 is unchecked. Button
    ''' states are decided last from the list counts.
    ''' </summary>
    Private Sub SetupTaxPrintUi()

        If optW3.Checked = True AndAlso opt1096.CheckState = CheckState.Unchecked Then
            ResetTaxDatatransmittal()
            SetViewModelW3(txtCompID.Text, CInt(GetFillingMethod()))
            ' The state selector is shown only when the W-3 state list holds more than one entry.
            If cboState.Items.Count > 1 Then
                cboState.Visible = True
                lblState.Visible = True
            Else
                cboState.Visible = False
                lblState.Visible = False
            End If
            Fra1096Expand()
            fraPayees.Visible = False
            If lstPrinted.Items.Count = 0 Then
                cmdPrint.Enabled = False
            End If
        End If

        If opt1096.CheckState = CheckState.Checked Then
            Fra1096Standard()
            ResetTaxDatatransmittal()
            If chkCorrected.CheckState = CheckState.Unchecked Then
                ' Both branches behave the same, because SetViewModel1096 takes the corrected flag
                ' from chkCorrected itself.
                SetViewModel1096(_taxFormTable, txtCompID.Text, False, GetFillingMethod())
            ElseIf chkCorrected.CheckState = CheckState.Checked Then
                SetViewModel1096(_taxFormTable, txtCompID.Text, True, GetFillingMethod())
            End If
            FillTaxData1096()
            fraPayees.Visible = False
        End If

        If optW3C.Checked AndAlso opt1096.CheckState = CheckState.Unchecked Then
            ResetTaxDataTransmittal3C()
            SetViewModelW3C(txtCompID.Text, GetFillingMethod())
            fraYear.Visible = True
            fraPayees.Visible = False
        Else
            fraYear.Visible = False
        End If

        ' For the W-2/W-3 family, preprinted is forced when either list has items and the payee
        ' list is visible. And binds the three groups; the Or/OrElse chain sits inside its own
        ' parentheses.
        If (lstPayees.Items.Count > 0 OrElse lstPrinted.Items.Count > 0) And ((optW2.Checked OrElse optW3.Checked) Or optW2C.Checked OrElse optW3C.Checked) And lstPayees.Visible = True Then
            optPreprinted.Checked = True
            optLaser.Checked = False
        End If

        ' Transmittal forms print without picking payees. For example, with 3 payees pending,
        ' Preview and Print are disabled; with 0 they are enabled.
        If opt1096.CheckState = CheckState.Checked OrElse optW3.Checked Then
            If lstPayees.Items.Count > 0 Then
                cmdPreview.Enabled = False
                cmdPrint.Enabled = False
            ElseIf lstPayees.Items.Count = 0 Then
                cmdPreview.Enabled = True
                cmdPrint.Enabled = True
            End If
            cmdUp.Enabled = False
            cmdDown.Enabled = False
            cmdSelectAll.Enabled = True
        End If
        ' This check runs after the transmittal rule and overrides it: with both lists empty,
        ' every action button ends up disabled, even for 1096 or W-3.
        If lstPayees.Items.Count = 0 And lstPrinted.Items.Count = 0 Then
            cmdPreview.Enabled = False
            cmdPrint.Enabled = False
            cmdUp.Enabled = False
            cmdDown.Enabled = False
            cmdSelectAll.Enabled = False
        End If
        If cboPayer.Text <> "" Then
            txtCompList.Text = cboPayer.Text
            txtCompList.Visible = True
        End If
    End Sub

    Private Sub cboPayer_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboPayer.KeyPress
        ' Unlike the other combos, typed keys are kept; the overlay label is hidden so the user
        ' sees what is typed. Only a NUL key is swallowed.
        Dim keyAscii As Integer = Asc(eventArgs.KeyChar)
        txtCompList.Visible = False
        eventArgs.KeyChar = Chr(keyAscii)
        If keyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub cboPayer_Leave(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles cboPayer.Leave
        ' txtCompList covers the combo to show the chosen payer name once focus leaves;
        ' SelectionLength 0 clears the highlighted text.
        If cboPayer.Text <> "" Then
            txtCompList.Text = cboPayer.Text
            txtCompList.Visible = True
            cboPayer.SelectionLength = 0
        End If
    End Sub
    ''' <summary>
    ''' A new sort order rebuilds the recipient lists, refreshes the print totals and resets the
    ''' select-all caption.
    ''' </summary>
    Private Sub cboSort_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles cboSort.SelectedIndexChanged
        If cboSort.Text <> "" Then
            CollectingRecipients()
            DisplayPrintTotalBox()
            cmdSelectAll.Text = _vm.SelectAllRecipients
        End If
    End Sub
    Private Sub cboSort_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles cboSort.KeyPress
        Dim keyAscii As Integer = 0
        eventArgs.KeyChar = Chr(keyAscii)
        If keyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
    Private Sub cboState_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles cboState.SelectedIndexChanged
        ' Recipients are recollected first; then the StateId for the selected row is found by
        ' comparing Id values as strings, skipping the lookup while nothing is selected.
        CollectingRecipients()
        Dim dRow As DataRow
        For Each dRow In ViewModel.PrintTaxW3.DtTaxStates.Rows
            If cboState.SelectedValue IsNot Nothing Then
                If dRow.Item("Id").ToString() = cboState.SelectedValue.ToString() Then
                    txtStateId.Text = dRow.Item("StateId").ToString()
                End If
            End If
        Next

        ' A two-letter code other than "X" (e.g. "CA") loads totals for that state and its
        ' StateId; "X" or any other text reloads the all-state totals.
        If cboState.Text <> "X" AndAlso cboState.Text.Length = 2 Then
            _vmw3.RetrieveTaxStates(txtCompID.Text, CInt(GetFillingMethod()))
            _vmw3.RetrieveTaxDataByState(txtCompID.Text, cboState.Text, txtStateId.Text, CInt(GetFillingMethod()))
        Else
            _vmw3.RetrieveTaxData(txtCompID.Text, CInt(GetFillingMethod()))
        End If

        FillTaxDataW3()

    End Sub

    Private Sub cboState3c_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles cboState3C.SelectedIndexChanged
        ' The flag keeps this handler inert while the combo is being filled, so rows are not
        ' looked up mid-binding.
        If _changeflag = True Then  'set or reset in fillTaxDataIndx()
            ' get the State and StateId for the selected value from the DataTable
            Dim dRow As DataRow
            For Each dRow In ViewModel.PrintTaxW3C.DtTaxStates.Rows
                ' Id and SelectedValue are compared as Objects with late-bound equality. The
                ' matching row supplies both the corrected and the reported state codes and ids.
                If dRow.Item("Id") = cboState3C.SelectedValue Then
                    lblStateCorrect.Text = dRow.Item("StateCodeCorrect").ToString()
                    lblStateIdCorrect.Text = dRow.Item("StateIdCorrect").ToString()
                    lblStateReported.Text = dRow.Item("StateCode").ToString()
                    lblStateIdReported.Text = dRow.Item("StateId").ToString()
                End If
            Next
            CollectingRecipients()
        End If
    End Sub

    Private Sub cboState_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles cboState.KeyPress
        Dim keyAscii As Integer = 0
        eventArgs.KeyChar = Chr(keyAscii)
        If keyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub
End Class
