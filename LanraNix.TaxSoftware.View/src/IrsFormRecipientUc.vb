Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' What the plain recipient-form controls share (1098, 1098-E, 1099-A, -C, -CAP, -OID, -Q, -S,
''' -SA, 3921, 3922, 5498-ESA, 5498-SA): the payer's and recipient's boxes, the account number,
''' VOID and CORRECTED, and the members DataList calls. Each form's control gives its view model
''' and validator and places its own boxes on pnlBoxes, named after their columns: txt + column
''' for a text box, chk + column for a check box (see RecipientFormVm.FormBoxes).
''' </summary>
Partial Public Class IrsFormRecipientUc
    Inherits System.Windows.Forms.UserControl

    Public BChange As Boolean = False
    Public ReadOnly Vm As RecipientFormVm
    Private ReadOnly _validator As RecipientFormValidator
    Private _payerId As Integer
    ' True while the boxes are filled or emptied by the code: no change is recorded, no void asked.
    Private _filling As Boolean

    Public Property CurrentMdiHostVm As MdiHostVm

    Protected Sub New(ByVal vm As RecipientFormVm, ByVal validator As RecipientFormValidator)
        InitializeComponent()
        Me.Vm = vm
        _validator = validator
        lblFormName.Text = "Form " & vm.FormName
    End Sub

    ''' <summary>The box of a column on pnlBoxes (a TextBox, or a CheckBox for a check box).</summary>
    Public Function BoxControl(ByVal box As RecipientFormVm.FormBox) As Control
        Return pnlBoxes.Controls(If(box.Kind = RecipientFormVm.BoxKind.Check, "chk", "txt") & box.Column)
    End Function

    ''' <summary>A new form for a recipient of the payer (the recipient's and payer's boxes filled, the form's empty).</summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillPayerData()
        FillRecipientData()
        Vm.RecipientId = currentRecipient
        Ready(filer)
    End Sub

    ''' <summary>A blank form of the payer: no recipient yet.</summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        ResetRecipientData()
        ResetTaxData()
        FillPayerData()
        Vm.RecipientId = 0
        Ready(filer)
    End Sub

    ''' <summary>A saved form (recipient, payer and transaction code), its boxes as saved.</summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillPayerData()
        FillRecipientData()
        Vm.ReadTaxData()
        FillTaxData()
        chkIsVoid.Enabled = True
        Ready(filer)
    End Sub

    Private Sub Ready(ByVal filer As Integer)
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    Public Function Changes() As Boolean
        Return BChange
    End Function

    ''' <summary>Empties every box and disables the control until a form is chosen again.</summary>
    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerData()
        ResetRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

    Public Sub Delete()
        Vm.Delete()
        ResetWithoutRecipient()
    End Sub

    ''' <summary>
    ''' Saves the form on screen: Nothing when no recipient is chosen, the validator's refusals when
    ''' there are any (nothing saved), else what UpdateTaxData returns (empty: saved).
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        CopyViewToVm()
        If Vm.RecipientId = 0 Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, Vm.FormName)
            BChange = False
            Return Nothing
        End If
        Dim result = _validator.Valid(Vm)
        If result.Count > 0 Then Return result
        result = Vm.UpdateTaxData()
        chkIsVoid.Enabled = True
        BChange = False
        Return result
    End Function

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        Vm.AccountNumber = txtAccountNumber.Text.Trim()
        Vm.IsVoid = chkIsVoid.Checked
        Vm.IsCorrected = chkIsCorrected.Checked
        For Each box In Vm.FormBoxes
            Dim c = BoxControl(box)
            Select Case box.Kind
                Case RecipientFormVm.BoxKind.Check : Vm(box.Column) = CType(c, CheckBox).Checked
                Case RecipientFormVm.BoxKind.Amount : Vm(box.Column) = ValidationList.CheckAmtField(c.Text)
                Case Else : Vm(box.Column) = c.Text.Trim()
            End Select
        Next
    End Sub

    Private Sub FillPayerData()
        If BaseIrsFormVm.DtFiler.Rows.Count = 0 Then Return
        Dim row = BaseIrsFormVm.DtFiler.Rows(0)
        Vm.CurrFilerId = CInt(row("filerId"))
        txtTaxpayerNo.Text = DataEncryption.Decrypt(row("TaxId").ToString())
        txtFilerName.Text = (row("EntityName1").ToString() & " " & row("EntityName2").ToString()).Trim()
        txtFilerAddressLine1.Text = row("AddressStreetLine1").ToString()
        txtFilerAddressLine2.Text = row("AddressStreetLine2").ToString()
        txtFilerAddressCityStateZip.Text = CityLine(row)
        txtFilerPhone.Text = row("Phone").ToString()
    End Sub

    Private Sub FillRecipientData()
        If BaseIrsFormVm.DtTax.Rows.Count = 0 Then Return
        Dim row = BaseIrsFormVm.DtTax.Rows(0)
        txtFederalNum.Text = DataEncryption.Decrypt(row("TaxId").ToString())
        txtRecipientNameFirst.Text = row("PersNameFirst").ToString()
        txtRecipientNameMiddleInitial.Text = row("PersNameMiddle").ToString()
        txtRecipientNameLast.Text = row("PersNameLast").ToString()
        txtRecipientNameSuffix.Text = row("PersNameSuffix").ToString()
        txtCompanyName.Text = row("EntityName2").ToString()
        txtRecipientAddressLine1.Text = row("AddressStreetLine1").ToString()
        txtRecipientAddressLine2.Text = row("AddressStreetLine2").ToString()
        txtRecipientAddressCityStateZip.Text = CityLine(row)
    End Sub

    ''' <summary>"City, ST 12345"; outside the US the country's name follows ("City, ON M5V, CANADA").</summary>
    Private Function CityLine(ByVal row As DataRow) As String
        Dim country = row("AddressCountryCode").ToString().Trim()
        Dim line = row("AddressCity").ToString() & ", " & row("AddressStateOrProvince").ToString() & " " & row("AddressPostalCode").ToString()
        If country <> "" AndAlso Not country.Equals("US", StringComparison.OrdinalIgnoreCase) Then line &= ", " & Vm.GetCountry(country)
        Return line.Trim()
    End Function

    Private Sub FillTaxData()
        _filling = True
        txtAccountNumber.Text = Vm.AccountNumber
        chkIsVoid.Checked = Vm.IsVoid
        chkIsCorrected.Checked = Vm.IsCorrected
        For Each box In Vm.FormBoxes
            Dim c = BoxControl(box)
            If box.Kind = RecipientFormVm.BoxKind.Check Then
                CType(c, CheckBox).Checked = CBool(If(Vm(box.Column), False))
            Else
                c.Text = RecipientFormVm.BoxText(Vm(box.Column))
            End If
        Next
        _filling = False
    End Sub

    Private Sub ResetPayerData()
        For Each box In {txtTaxpayerNo, txtFilerName, txtFilerAddressLine1, txtFilerAddressLine2, txtFilerAddressCityStateZip, txtFilerPhone}
            box.Text = String.Empty
        Next
    End Sub

    Private Sub ResetRecipientData()
        For Each box In {txtFederalNum, txtRecipientNameFirst, txtRecipientNameMiddleInitial, txtRecipientNameLast, txtRecipientNameSuffix,
                         txtCompanyName, txtRecipientAddressLine1, txtRecipientAddressLine2, txtRecipientAddressCityStateZip}
            box.Text = String.Empty
        Next
    End Sub

    ''' <summary>Empties the form's boxes; the form is a new one (no transaction code) until saved.</summary>
    Private Sub ResetTaxData()
        _filling = True
        txtAccountNumber.Text = String.Empty
        chkIsVoid.Checked = False
        chkIsVoid.Enabled = False
        chkIsCorrected.Checked = False
        For Each box In Vm.FormBoxes
            Dim c = BoxControl(box)
            If box.Kind = RecipientFormVm.BoxKind.Check Then CType(c, CheckBox).Checked = False Else c.Text = String.Empty
        Next
        Vm.ClearBoxes()
        Vm.TransId = String.Empty
        _filling = False
    End Sub

    Private Sub IrsFormRecipientUc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Utilities.View.WinForms.Style.ChangeControlColors(Me)
        lblFormYear.Text = CStr(BaseVm.SoftwareTaxYear)
        AddHandler txtAccountNumber.TextChanged, AddressOf Box_Changed
        AddHandler chkIsCorrected.CheckedChanged, AddressOf Box_Changed
        For Each box In Vm.FormBoxes
            Dim c = BoxControl(box)
            If box.Kind = RecipientFormVm.BoxKind.Check Then
                AddHandler CType(c, CheckBox).CheckedChanged, AddressOf Box_Changed
            Else
                AddHandler c.TextChanged, AddressOf Box_Changed
            End If
            If box.Kind = RecipientFormVm.BoxKind.Amount Then AddHandler c.Leave, AddressOf AmtBox_Leave
        Next
    End Sub

    Private Sub Box_Changed(sender As Object, e As EventArgs)
        If Not _filling Then BChange = True
    End Sub

    ''' <summary>An amount is shown as 1,234.50 once the box is left; other text stays for the validator to refuse.</summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim box = CType(sender, TextBox)
        If ValidationList.CheckAmtZero(box.Text) Then box.Text = ValidationList.FormatNumber(ValidationList.CheckAmtField(box.Text), True)
    End Sub

    ''' <summary>VOID deletes the saved form once confirmed, and the lists are read again.</summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If _filling OrElse Not chkIsVoid.Checked Then Return
        If MsgBox("Are you sure you want to delete this " & Vm.FormName & " transaction?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo, Vm.FormName) = MsgBoxResult.Yes Then
            Delete()
            Dim dataF = TryCast(ParentForm, DataList)
            If dataF IsNot Nothing Then
                dataF.CollectingRecipients()
                dataF.btnSave.Enabled = False
            End If
        Else
            _filling = True
            chkIsVoid.Checked = False
            _filling = False
        End If
    End Sub
End Class
