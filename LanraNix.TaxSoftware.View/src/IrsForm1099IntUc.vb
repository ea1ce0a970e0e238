' A Windows Forms control for entering one 1099-INT record, with IrsForm1099IntVm holding the data
' and doing retrieval and storage. SetNewViewModel or SetViewModel loads payer data plus either
' recipient data or an existing tax record, clears the tax fields and refills the controls. Save
' copies the controls into the view model, runs Validator1099Int, and stores the record only when
' no errors come back. BChange marks unsaved edits and is reset after each load, save and delete.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Partial Public Class IrsForm1099IntUc
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Panel3 As Panel
    Public WithEvents txtCompanyName As TextBox
    Public WithEvents lblEfileMsg As Label
    Public WithEvents txtState1 As TextBox
    Public WithEvents Label45 As Label
    Public WithEvents lblTaxCount As Label
    Public WithEvents Label41 As Label
    Public WithEvents Label56 As Label
    Public WithEvents Label37 As Label
    Public WithEvents txtStateIDNo1 As TextBox
    Public WithEvents txtStateTaxWithheld1 As TextBox
    Public WithEvents txtState2 As TextBox
    Public WithEvents txtStateIDNo2 As TextBox
    Public WithEvents txtStateTaxWithheld2 As TextBox
    Friend WithEvents Panel15 As Panel

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' Callers read this through Changes; every load, save and delete here sets it back to False.
    ''' </summary>
    Public BChange As Boolean = False
    Private _payerId As Integer
    ' The rows of the not-ready and ready grids to select again after a recipient is edited.
    Private _fillNum As Integer
    Private _readyFillNum As Integer
    ''' <summary>
    ''' One instance serves the whole life of the control; each load refills this same object rather
    ''' than replacing it.
    ''' </summary>
    Public Vm As New IrsForm1099IntVm(_currentRecipientVm)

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
        BChange = False
    End Sub

    ''' <summary>
    ''' The record is deleted before the controls are cleared; disabling the control blocks further
    ''' edits until SetNewViewModel or SetViewModel enables it again.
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
            Changes = True
        Else
            Changes = False
        End If
    End Function

    ''' <summary>
    ''' Returns Nothing when no recipient is selected, the validator's non-empty dictionary when the
    ''' input is invalid (BChange stays as it was), or the dictionary from UpdateTaxData after a
    ''' store.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        ' The controls must be copied first so that both the recipient check and the validator see
        ' what is on screen.
        CopyViewToVm()
        ' A recipient is shown by either a last name or a company name, so only both being empty
        ' counts as none.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-INT")
            BChange = False
            Return Nothing
        End If
        Dim validator = New Validator1099Int()
        Dim d = validator.Valid(Vm)
        If d.Count > 0 Then
            Return d
        End If
        ' Once the early return above has run, d is always empty here, so this branch always
        ' stores the data.
        If d.Count = 0 Then
            d = Vm.UpdateTaxData()
            BChange = False
        End If
        Return d
    End Function

    ''' <summary>
    ''' Used for a recipient with no tax record yet, so only payer and recipient data are filled.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        ' The filer id is kept so that CopyViewToVm can set CurrFilerId when saving.
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ' The tax fields are cleared before filling so that values from the previously shown
        ' record cannot remain.
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    Private Sub IrsFor1099INTUC_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Utilities.View.WinForms.Style.ChangeControlColors(Me)
        modTitleFlash.mintCount = 0
        BChange = False
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear
    End Sub

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        ' CheckState is assigned directly, so these properties receive the checkbox state value
        ' and not a Boolean.
        Vm.IsVoid = chkIsVoid.CheckState
        Vm.IsCorrected = chkIsCorrected.CheckState
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper()
        Vm.PayerRtn = txtPayerRTN.Text.ToUpper()
        ' Every amount field goes through CheckAmtField, while the state codes and ID numbers are
        ' copied as typed.
        Vm.InterestIncome = ValidationList.CheckAmtField(txtInterestIncome.Text)
        Vm.EarlyWithdrawal = ValidationList.CheckAmtField(txtEarlyWithdrawal.Text)
        Vm.UsSavingsAndTreas = ValidationList.CheckAmtField(txtUSSavingsAndTreas.Text)
        Vm.FederalIncome = ValidationList.CheckAmtField(txtFederalIncome.Text)
        Vm.Investment = ValidationList.CheckAmtField(txtInvestment.Text)
        Vm.ForeignTax = ValidationList.CheckAmtField(txtForeignTax.Text)
        Vm.ForeignOrUSpossession = txtForeignOrUSpossession.Text
        Vm.TaxExempt = ValidationList.CheckAmtField(txtTaxExempt.Text)
        Vm.SpecifiedPrivate = ValidationList.CheckAmtField(txtSpecifiedPrivate.Text)
        Vm.MarketDiscount = ValidationList.CheckAmtField(txtMarketDiscount.Text)
        Vm.BondPremium = ValidationList.CheckAmtField(txtBondPremium.Text)
        Vm.BondPremiumOnTreasury = ValidationList.CheckAmtField(txtBondPremiumOnTreasury.Text)
        Vm.BondPremiumOnTaxExempt = ValidationList.CheckAmtField(txtBondPremiumOnTaxExempt.Text)
        Vm.TaxExemptAndCusipNo = txtTaxExemptAndCUSIPNo.Text.Trim()
        Vm.State1 = txtState1.Text
        Vm.State2 = txtState2.Text
        Vm.StateIdNo1 = txtStateIDNo1.Text
        Vm.StateIdNo2 = txtStateIDNo2.Text
        Vm.StateTaxWithheld1 = ValidationList.CheckAmtField(txtStateTaxWithheld1.Text)
        Vm.StateTaxWithheld2 = ValidationList.CheckAmtField(txtStateTaxWithheld2.Text)
        Vm.IsFatcaFilingRequirement = chkIsFatcaFilingRequirement.Checked
        Vm.IsSecondTaxIdNotice = chkIsSecondTaxIdNotice.Checked
    End Sub

End Class
