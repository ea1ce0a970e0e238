' The control edits a single 5498 record. It loads payer, recipient and tax data into an
' IrsForm5498Vm, shows it on screen, and on save copies the screen back, validates and stores it.
' SetNewViewModel opens a blank record for a recipient, while SetViewModel loads an existing one
' by transaction. BChange is the shared dirty flag: loading, setting, saving and deleting all
' clear it, and Changes reports it. Save depends on CopyViewToVm running first, so the validator
' sees the values currently on screen.
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.EnumsNS
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports System.Windows.Forms

Partial Public Class IrsForm5498Uc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label61 As System.Windows.Forms.Label
    Public WithEvents Label62 As System.Windows.Forms.Label
    Public WithEvents txtAmtSIMPLE As System.Windows.Forms.TextBox
    Public WithEvents Label63 As System.Windows.Forms.Label
    Public WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents txtAmtSEP As System.Windows.Forms.TextBox
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label73 As System.Windows.Forms.Label
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents Label71 As System.Windows.Forms.Label
    Public WithEvents Label70 As System.Windows.Forms.Label
    Public WithEvents insAsset As System.Windows.Forms.Label
    Public WithEvents insRepayments As System.Windows.Forms.Label
    Public WithEvents txtYearPostponed As System.Windows.Forms.TextBox
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents lblTaxCount As System.Windows.Forms.Label

    Public BChange As Boolean = False ' keeps track of changes


    Public Sub New()
        InitializeComponent()
        BChange = False
    End Sub

    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    ''' <summary>
    ''' The view model is built once per control, from whatever _currentRecipientVm holds when the
    ''' control is constructed, and is reused for every record shown afterwards.
    ''' </summary>
    Public Vm As IrsForm5498Vm = New IrsForm5498Vm(_currentRecipientVm)

    ''' <summary>
    ''' The record is deleted through the view model and the screen is cleared. The control then
    ''' stays disabled until SetNewViewModel or SetViewModel enables it again.
    ''' </summary>
    Public Sub Delete()
        Vm.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Enabled = False
        BChange = False
    End Sub

    Public Function Changes() As Boolean
        If BChange = True Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' There are three outcomes: Nothing when no recipient is loaded, the validator's errors when
    ''' validation fails, and otherwise the dictionary returned by UpdateTaxData. Callers must tell
    ''' Nothing apart from an empty dictionary. BChange is cleared only on the update path.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        CopyViewToVm()
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) Then
            MsgBox("Please select a recipient first.", vbInformation, "5498")
            Return Nothing
        End If
        Dim validador As New Validator5498
        ' CopyViewToVm has just copied the grey placeholder text into DateRmd. Blanking it here
        ' means an untouched date reaches the validator as "" rather than as the literal
        ' "MM/DD/YYYY".
        If Me.dptDateRMD.Text = "MM/DD/YYYY" Then
            Me.Vm.DateRmd = ""
        End If


        Dim errores = validador.Valid(Vm)
        If errores.Count > 0 Then
            Return errores
        End If

        If errores.Count = 0 Then
            errores = Vm.UpdateTaxData()
            BChange = False
        End If
        Return errores
    End Function

    ''' <summary>
    ''' Tax fields are cleared before FillData shows the payer and recipient, so nothing from the
    ''' previous record stays on screen.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)


        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        Me.ResetTaxData()
        FillData()


        ' CopyViewToVm later writes this value into CurrFilerId.
        _payerId = filer

        ' The placeholder set here is the exact text Save checks for and treats as no date.
        dptDateRMD.Text = "MM/DD/YYYY"
        dptDateRMD.ForeColor = Drawing.Color.Gray

        BChange = False
        Enabled = True

    End Sub

    ''' <summary>
    ''' This path is like SetNewViewModel, but it looks up the stored tax record by recipient, filer
    ''' and trans. FillTaxData then shows that record's amounts over the freshly reset fields.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        ' we want to get the current record from the database and display it here.
        ' we've already selected which one to show, so the set vm will take care of retrieving the 
        ' data from the repository.


        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)

        Me.ResetTaxData()

        FillData()
        FillTaxData()

        _payerId = filer
        BChange = False
        Enabled = True

    End Sub


    Private Sub IrsFor5498UC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        mintCount = 0
        BChange = False
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear
    End Sub

    ''' <summary>
    ''' Each amount passes through CheckAmtField, while codes, the postponed year and the date are
    ''' copied exactly as typed. The account number is upper-cased. IsVoid and IsCorrected receive
    ''' the CheckState value rather than the Checked boolean.
    ''' </summary>
    Private Sub CopyViewToVm()
        Me.Vm.CurrFilerId = _payerId
        Me.Vm.IsVoid = Me.chkIsVoid.CheckState
        Me.Vm.IsCorrected = Me.chkIsCorrected.CheckState
        Me.Vm.AccountNumber = Me.txtAccountNumber.Text.ToUpper
        Me.Vm.AmtIraContributions = ValidationList.CheckAmtField(Me.txtAmtIraContributions.Text)
        Me.Vm.AmtRollover = ValidationList.CheckAmtField(Me.txtAmtRollover.Text)
        Me.Vm.AmtRothIraConversion = ValidationList.CheckAmtField(Me.txtAmtRothIraConversion.Text)
        Me.Vm.AmtRecharacterized = ValidationList.CheckAmtField(Me.txtAmtRecharacterized.Text)
        Me.Vm.AmtFairMarket = ValidationList.CheckAmtField(Me.txtAmtFairMarket.Text)
        Me.Vm.AmtLifeInsurance = ValidationList.CheckAmtField(Me.txtAmtLifeInsurance.Text)
        'SIMPLE is an Employer SEP so both SEP and SIMPLE the employer is not offering the option
        'the employer is providing the contributions
        Me.Vm.IsIra = Me.chkIsIRA.Checked
        Me.Vm.IsSep = Me.chkIsSEP.Checked
        Me.Vm.IsSimple = Me.chkIsSIMPLE.Checked
        Me.Vm.IsRothIra = Me.chkIsRothIRA.Checked
        Me.Vm.AmtSep = ValidationList.CheckAmtField(Me.txtAmtSEP.Text)
        Me.Vm.AmtSimple = ValidationList.CheckAmtField(Me.txtAmtSIMPLE.Text)
        Me.Vm.AmtRothIra = ValidationList.CheckAmtField(Me.txtAmtRothIRA.Text)
        Me.Vm.IsRmd = Me.chkIsRMD.Checked
        Me.Vm.DateRmd = Me.dptDateRMD.Text
        Me.Vm.AmtRmd = ValidationList.CheckAmtField(Me.txtAmtRMD.Text)
        Me.Vm.AmtPostponed = ValidationList.CheckAmtField(Me.txtAmtPostponed.Text)
        Me.Vm.YearPostponed = Me.txtYearPostponed.Text
        Me.Vm.CodePostponed = Me.txtCodePostponed.Text
        Me.Vm.AmtRepayments = ValidationList.CheckAmtField(Me.txtAmtRepayments.Text)
        Me.Vm.CodeRepayments = Me.txtCodeRepayments.Text
        Me.Vm.AmtAssetFairMarket = ValidationList.CheckAmtField(Me.txtAmtAssetFairMarket.Text)
        Me.Vm.CodeAsset = Me.txtCodeAsset.Text


    End Sub


End Class
