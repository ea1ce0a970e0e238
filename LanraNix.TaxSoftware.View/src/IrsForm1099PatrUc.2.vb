' Backs a WinForms user control for entering one 1099-PATR record, moving values between its text
' boxes and check boxes and an IrsForm1099PatrVm. SetNewViewModel or SetViewModel loads payer and
' recipient data (plus stored tax data for an existing record) into Vm, then fills the controls
' and records the payer id. Save copies the controls back into Vm, validates and persists. BChange
' is the shared dirty flag that Changes reports and that the load, save and delete paths clear.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1099PatrUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Declared WithEvents so event procedures in this class can attach to these controls with
    ''' Handles clauses.
    ''' </summary>
    Public WithEvents Label7 As Label
    Public WithEvents Label20 As Label
    Public WithEvents txtAmtRedemption As TextBox
    Public WithEvents Label25 As Label
    Public WithEvents Label32 As Label
    Public WithEvents Label28 As Label
    Public WithEvents Label31 As Label
    Public WithEvents Label34 As Label
    Public WithEvents txtAmtDomestic As TextBox
    Public WithEvents Label24_8 As Label
    Public WithEvents Label35 As Label
    Public WithEvents Label39 As Label
    Public WithEvents txtAmtFederalTax As TextBox
    Public WithEvents Label21 As Label
    Public WithEvents Label17 As Label
    Public WithEvents txtAmtInvestment As TextBox
    Public WithEvents Label18 As Label
    Public WithEvents txtAmtWorkCredit As TextBox
    Public WithEvents Label5 As Label
    Public WithEvents Label13 As Label
    Public WithEvents Label16 As Label
    Public WithEvents Label24 As Label
    Public WithEvents Label29 As Label
    Public WithEvents txtAmtAdjustment As TextBox
    Public WithEvents Label40 As Label
    Public WithEvents Label45 As Label
    Public WithEvents Label44 As Label
    Public WithEvents txtAmtOtherCredits As TextBox
    Public WithEvents Label42 As Label
    Public WithEvents txtOtherCredits As TextBox
    Public WithEvents Label37 As Label
    Public WithEvents Label47 As Label
    Public WithEvents Label48 As Label
    Public WithEvents Label24_5 As Label
    Public WithEvents txtQualifiedPayments As TextBox
    Public WithEvents Label46 As Label

    ''' <summary>
    ''' Dirty flag read by Changes; it is reset to False after every load, successful save and
    ''' delete.
    ''' </summary>
    Public BChange As Boolean = False
    ''' <summary>
    ''' Field initializers run before the constructor body, so this view model exists before
    ''' InitializeComponent and the Load handler run.
    ''' </summary>
    Public Vm As IrsForm1099PatrVm = New IrsForm1099PatrVm(_currentRecipientVm)

    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        BChange = False
    End Sub

    ''' <summary>
    ''' Clears both the tax fields and the payer/recipient fields, then disables the control until
    ''' another record is loaded.
    ''' </summary>
    Public Sub Delete()
        Vm.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Me.Enabled = False
        BChange = False
    End Sub

    Public Function Changes() As Boolean
        If BChange Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Returns Nothing when no recipient is chosen, a non-empty dictionary of validation errors, or
    ''' whatever Vm.UpdateTaxData returns after a save.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        ' Runs before the recipient check, so Vm picks up the current control values even when the
        ' method returns Nothing.
        CopyViewToVm()
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-PATR")
            Return Nothing
        End If
        Dim validator As Validator1099Patr = New Validator1099Patr()
        ' A corrected form passes when ValidationList.CheckAmtZero holds for all four amount
        ' boxes: patronage, non-patronage, per-unit and redemption. In that case it skips
        ' Validator1099Patr and saves directly.
        If chkIsCorrected.Checked AndAlso ValidationList.CheckAmtZero(txtAmtPatronage.Text) AndAlso ValidationList.CheckAmtZero(txtAmtNonPatronage.Text) AndAlso ValidationList.CheckAmtZero(txtAmtPerUnit.Text) AndAlso ValidationList.CheckAmtZero(txtAmtRedemption.Text) Then
            Dim saved = Vm.UpdateTaxData()
            BChange = False
            Return saved
        Else
            Dim errMessages As System.Collections.Generic.Dictionary(Of String, String) = validator.Valid(Vm)
            If (errMessages.Count > 0) Then
                Return errMessages
            ElseIf (errMessages.Count = 0) Then
                errMessages = Vm.UpdateTaxData()
                BChange = False
            End If
            Return errMessages
        End If
    End Function

    ''' <summary>
    ''' Used for a new record: it fetches recipient data but no stored tax data, so FillTaxData is
    ''' not called and the tax fields stay at their reset values.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ' Clearing the tax fields first keeps values from a previously shown record out of the one
        ' being loaded.
        ResetTaxData()
        FillData()
        ' Saved here because CopyViewToVm later copies it into Vm.CurrFilerId.
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Used for an existing record: trans is passed along to RetrieveTaxData, and the stored
    ''' amounts are shown through FillTaxData.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    Private Sub IrsFor1099PATRUC_Load(sender As Object, e As EventArgs) Handles Me.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        mintCount = 0
        BChange = False
        SetEventHandlers()
        lblFormYear.Text = CStr(BaseVm.SoftwareTaxYear)
    End Sub

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        ' CBool on a CheckState gives False only for Unchecked; both Checked and Indeterminate
        ' become True.
        Vm.IsVoid = CBool(chkIsVoid.CheckState)
        Vm.IsCorrected = CBool(chkIsCorrected.CheckState)
        ' The account number is stored in upper case, and the other-credits text below is trimmed.
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper()
        Vm.IsSecondTaxIdNotice = chkIsSecondTaxIdNotice.Checked
        Vm.AmtPatronage = ValidationList.CheckAmtField(txtAmtPatronage.Text)
        Vm.AmtNonPatronage = ValidationList.CheckAmtField(txtAmtNonPatronage.Text)
        Vm.AmtPerUnit = ValidationList.CheckAmtField(txtAmtPerUnit.Text)
        Vm.AmtFederalTax = ValidationList.CheckAmtField(txtAmtFederalTax.Text)
        Vm.AmtRedemption = ValidationList.CheckAmtField(txtAmtRedemption.Text)
        Vm.AmtDomestic = ValidationList.CheckAmtField(txtAmtDomestic.Text)
        Vm.AmtQualified = ValidationList.CheckAmtField(txtQualifiedPayments.Text)
        Vm.AmtInvestment = ValidationList.CheckAmtField(txtAmtInvestment.Text)
        Vm.AmtWorkCredit = ValidationList.CheckAmtField(txtAmtWorkCredit.Text)
        Vm.AmtAdjustment = ValidationList.CheckAmtField(txtAmtAdjustment.Text)
        Vm.AmtOtherCredits = ValidationList.CheckAmtField(txtAmtOtherCredits.Text)
        Vm.OtherCredits = txtOtherCredits.Text.Trim()
    End Sub

End Class
