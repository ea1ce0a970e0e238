Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' The 1095-B: one responsible individual's health coverage from the provider (the payer), with
''' the origin of the coverage, the employer of employer-sponsored coverage, and the covered
''' individuals by month (Part IV, lines 23-40).
''' </summary>
Partial Public Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' Box_Changed raises this for any TextBox, ComboBox or CheckBox. It is reset after every fill,
    ''' clear, delete and save.
    ''' </summary>
    Public BChange As Boolean = False
    ''' <summary>
    ''' The payer of the shown form, kept apart from Vm.CurrFilerId so that CopyViewToVm can restore
    ''' it before a save.
    ''' </summary>
    Private _payerId As Integer
    ''' <summary>Built while _currentRecipientVm is still Nothing: the recipient and payer arrive through SetNewViewModel or SetViewModel.</summary>
    Public Vm As New IrsForm1095BVm(_currentRecipientVm)

    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        For Each c In AllControls(Me)
            ' Every TextBox, ComboBox and CheckBox at any depth marks the form as changed,
            ' including boxes filled by code.
            If TypeOf c Is TextBox OrElse TypeOf c Is ComboBox Then AddHandler c.TextChanged, AddressOf Box_Changed
            If TypeOf c Is CheckBox Then AddHandler CType(c, CheckBox).CheckedChanged, AddressOf Box_Changed
        Next
        BChange = False
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' The walk is depth first: each control, then all of its descendants.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private Sub Box_Changed(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>The control of that name anywhere on the tabs.</summary>
    Private Function Find(Of T As Control)(ByVal name As String) As T
        ' Searches all nested controls. If no control has the name, index 0 of the empty result
        ' throws.
        Return CType(Controls.Find(name, True)(0), T)
    End Function

    Public Function Changes() As Boolean
        Return BChange
    End Function

    ''' <summary>A new 1095-B for the recipient of the payer.</summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        ' The payer is loaded first, then that payer's recipient. FillData reads the payer row and
        ' the recipient row these calls leave in BaseIrsFormVm.
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ' A new form starts blank, and FillTaxData is not called because nothing is saved yet.
        ResetTaxData()
        FillData()
        ' Set after FillData, which sets Vm.CurrFilerId from the payer row; Save copies this id
        ' back.
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>The saved 1095-B (recipient, transaction) of the payer.</summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        ' RetrieveTaxData leaves one DtTax row. FillData reads its recipient columns and
        ' FillTaxData reads its form columns.
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ' ResetTaxData runs first, selecting the first coverage origin and emptying the
        ' transaction; FillTaxData then sets the transaction from ClientId.
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    Public Sub ResetWithoutRecipient()
        Enabled = False
        ' Clearing the recipient boxes makes Save refuse, because Save checks the recipient's last
        ' name.
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

    ''' <summary>The control stays disabled after a delete until a form is opened again.</summary>
    Public Sub Delete()
        ' Deletes through the view model first, then clears the boxes and RecipientId.
        Vm.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Enabled = False
        BChange = False
    End Sub

    ''' <summary>Nothing when no recipient is shown; else the refusals, or an empty dictionary once saved.</summary>
    Public Function Save() As Dictionary(Of String, String)
        ' The boxes are copied before the recipient check, so the view model holds them even when
        ' the save is refused.
        CopyViewToVm()
        ' An empty last name means no recipient row was shown, because FillData fills this box
        ' from the recipient row.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1095-B")
            ' Cleared so that a form with no recipient does not count as having unsaved changes.
            BChange = False
            Return Nothing
        End If
        Dim d = New Validator1095B().Valid(Vm)
        ' Refusals return before UpdateTaxData and keep BChange set.
        If d.Count > 0 Then Return d
        d = Vm.UpdateTaxData()
        BChange = False
        Return d
    End Function

    Private Sub IrsForm1095Buc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Utilities.View.WinForms.Style.ChangeControlColors(Me)
        lblFormYear.Text = BaseVm.SoftwareTaxYear
        BChange = False
    End Sub

    Private Sub lblInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Try
            Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1095BInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1095-B")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>The provider (DtFiler, Part III) and the responsible individual (DtTax, Part I).</summary>
    Private Sub FillData()
        ' Payer boxes stay blank when the table is empty; otherwise Vm.CurrFilerId comes from the
        ' row's filerId.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            Dim payer = BaseIrsFormVm.DtFiler.Rows(0)
            txtFilerName.Text = (payer("EntityName1").ToString() & " " & payer("EntityName2").ToString()).Trim()
            ' The tax id is stored encrypted and shown decrypted.
            txtTaxpayerNo.Text = DataEncryption.Decrypt(payer("TaxId").ToString())
            txtFilerPhone.Text = payer("Phone").ToString()
            txtFilerAddressLine1.Text = (payer("AddressStreetLine1").ToString() & " " & payer("AddressStreetLine2").ToString()).Trim()
            txtFilerAddressCity.Text = payer("AddressCity").ToString()
            txtFilerAddressState.Text = payer("AddressStateOrProvince").ToString()
            txtFilerAddressZip.Text = payer("AddressPostalCode").ToString()
            Vm.CurrFilerId = CInt(payer("filerId"))
        End If
        ' The recipient's columns come from DtTax. RecipientId ties the form to that recipient for
        ' the save.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            Dim recipient = BaseIrsFormVm.DtTax.Rows(0)
            txtRecipientNameFirst.Text = recipient("PersNameFirst").ToString()
            txtRecipientNameMiddleInitial.Text = recipient("PersNameMiddle").ToString()
            txtRecipientNameLast.Text = recipient("PersNameLast").ToString()
            txtRecipientNameSuffix.Text = recipient("PersNameSuffix").ToString()
            txtFederalNum.Text = DataEncryption.Decrypt(recipient("TaxId").ToString())
            txtRecipientAddressLine1.Text = recipient("AddressStreetLine1").ToString()
            txtRecipientAddressLine2.Text = recipient("AddressStreetLine2").ToString()
            txtRecipientAddressCity.Text = recipient("AddressCity").ToString()
            txtRecipientAddressState.Text = recipient("AddressStateOrProvince").ToString()
            txtRecipientAddressZip.Text = recipient("AddressPostalCode").ToString()
            Vm.RecipientId = CInt(recipient("RecipientId"))
        End If
    End Sub

    ''' <summary>The saved form's boxes (DtTax after RetrieveTaxData).</summary>
    Private Sub FillTaxData()
        ' With no saved row, the boxes keep what ResetTaxData set.
        If BaseIrsFormVm.DtTax.Rows.Count = 0 Then Return
        Dim row = BaseIrsFormVm.DtTax.Rows(0)
        ' The transaction is the row's ClientId; ResetTaxData sets it to empty for a new form.
        Vm.TransId = row("ClientId").ToString()
        chkIsCorrected.Checked = CBool(row("IsCorrected"))
        txtRecipientDob.Text = CoveredIndividualVm.DateText(row("RecipientDob"))
        cbbOriginCoverage.SelectedItem = row("OriginCoverage").ToString().Trim()
        ' Text columns are trimmed, so padding stored with a value does not reach the boxes.
        txtIrsBox9.Text = row("IRSBox9").ToString().Trim()
        txtEmployerName.Text = row("EmployerName").ToString().Trim()
        txtEmployerEin.Text = row("EmployerEin").ToString().Trim()
        txtEmployerStreet.Text = row("EmployerStreet").ToString().Trim()
        txtEmployerCity.Text = row("EmployerCity").ToString().Trim()
        txtEmployerState.Text = row("EmployerState").ToString().Trim()
        txtEmployerPostal.Text = row("EmployerPostal").ToString().Trim()
        ' Each covered line from FirstLine to LastLine is read from the same row by its line
        ' number.
        For line = IrsForm1095BVm.FirstLine To IrsForm1095BVm.LastLine
            ShowCoveredLine(line, CoveredIndividualVm.Read(row, line))
        Next
    End Sub

    Private Sub ShowCoveredLine(ByVal line As Integer, ByVal c As CoveredIndividualVm)
        ' Line boxes are named by line number, for example txtL23_FirstName and, for each month m,
        ' chkIs23{m}.
        Find(Of TextBox)($"txtL{line}_FirstName").Text = c.FirstName
        Find(Of TextBox)($"txtL{line}_MI").Text = c.MiddleInitial
        Find(Of TextBox)($"txtL{line}_LastName").Text = c.LastName
        Find(Of TextBox)($"txtL{line}_Suffix").Text = c.Suffix
        Find(Of TextBox)($"txtL{line}_TIN").Text = c.Tin
        Find(Of TextBox)($"txtL{line}_Dob").Text = c.Dob
        For Each m In CoveredIndividualVm.Months
            ' A month missing from Covered shows as unchecked instead of failing the lookup, so a
            ' line with no stored months shows every month unchecked.
            Find(Of CheckBox)($"chkIs{line}{m}").Checked = c.Covered.ContainsKey(m) AndAlso c.Covered(m)
        Next
    End Sub

    Private Sub CopyViewToVm()
        ' Restores the payer id kept at load. IsVoid is set to False on every save from this
        ' control.
        Vm.CurrFilerId = _payerId
        Vm.IsVoid = False
        Vm.IsCorrected = chkIsCorrected.Checked
        Vm.RecipientDob = txtRecipientDob.Text
        Vm.OriginCoverage = cbbOriginCoverage.Text
        Vm.IrsBox9 = txtIrsBox9.Text
        Vm.EmployerName = txtEmployerName.Text
        Vm.EmployerEin = txtEmployerEin.Text
        Vm.EmployerStreet = txtEmployerStreet.Text
        Vm.EmployerCity = txtEmployerCity.Text
        ' Only the employer's state is uppercased; the other boxes are copied as typed.
        Vm.EmployerState = txtEmployerState.Text.ToUpper()
        Vm.EmployerPostal = txtEmployerPostal.Text
        ' Covered is rebuilt from scratch so lines from an earlier form do not linger. Every line
        ' is added, blank ones included, each with all months.
        Vm.Covered.Clear()
        For line = IrsForm1095BVm.FirstLine To IrsForm1095BVm.LastLine
            Dim c As New CoveredIndividualVm With {.FirstName = Find(Of TextBox)($"txtL{line}_FirstName").Text,
                .MiddleInitial = Find(Of TextBox)($"txtL{line}_MI").Text, .LastName = Find(Of TextBox)($"txtL{line}_LastName").Text,
                .Suffix = Find(Of TextBox)($"txtL{line}_Suffix").Text, .Tin = Find(Of TextBox)($"txtL{line}_TIN").Text,
                .Dob = Find(Of TextBox)($"txtL{line}_Dob").Text}
            For Each m In CoveredIndividualVm.Months
                c.Covered(m) = Find(Of CheckBox)($"chkIs{line}{m}").Checked
            Next
            Vm.Covered(line) = c
        Next
    End Sub

    Private Sub ResetPayerAndRecipientData()
        For Each box In {txtFilerName, txtTaxpayerNo, txtFilerPhone, txtFilerAddressLine1, txtFilerAddressCity, txtFilerAddressState,
                         txtFilerAddressZip, txtRecipientNameFirst, txtRecipientNameMiddleInitial, txtRecipientNameLast, txtRecipientNameSuffix,
                         txtFederalNum, txtRecipientAddressLine1, txtRecipientAddressLine2, txtRecipientAddressCity, txtRecipientAddressState,
                         txtRecipientAddressZip}
            box.Text = String.Empty
        Next
        ' A RecipientId of 0 marks that no recipient is loaded.
        Vm.RecipientId = 0
    End Sub

    ''' <summary>Clears the form's own boxes; a new form has no transaction yet.</summary>
    Private Sub ResetTaxData()
        chkIsVoid.Checked = False
        chkIsCorrected.Checked = False
        ' The list needs at least one item, or setting index 0 throws.
        cbbOriginCoverage.SelectedIndex = 0
        For Each box In {txtRecipientDob, txtIrsBox9, txtEmployerName, txtEmployerEin, txtEmployerStreet, txtEmployerCity, txtEmployerState, txtEmployerPostal}
            box.Text = String.Empty
        Next
        For line = IrsForm1095BVm.FirstLine To IrsForm1095BVm.LastLine
            ShowCoveredLine(line, New CoveredIndividualVm())
        Next
        ' An empty TransId marks a form not yet saved; FillTaxData sets it for a saved one.
        Vm.TransId = String.Empty
    End Sub
End Class
