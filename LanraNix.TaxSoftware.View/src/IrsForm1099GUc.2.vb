' Hosts the 1099-G editing form as a WinForms user control backed by a single IrsForm1099GVm. One
' of the two Set methods loads payer and recipient or tax data into that view model and fills the
' controls. Save copies the controls back, validates, and writes through the view model. BChange
' marks unsaved edits; every load, delete and successful save clears it. The payer id kept by the
' Set methods is what CopyViewToVm later writes as CurrFilerId, so a Set call should come before
' Save.
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums

Partial Public Class IrsForm1099GUc

    Inherits UserControl

    Public WithEvents Label25 As Label
    Public WithEvents Label9 As Label
    Public WithEvents Label24_0 As Label
    Public WithEvents Label15 As Label
    Public WithEvents Label3 As Label
    Public WithEvents Label2 As Label
    Public WithEvents Label4 As Label
    Public WithEvents Label8 As Label
    Public WithEvents Label19 As Label
    Public WithEvents Label36 As Label
    Public WithEvents Label6 As Label
    Public WithEvents Label16 As Label
    Public WithEvents txtBox2TaxYear As TextBox
    Public WithEvents Label24 As Label
    Public WithEvents txtAmtFederalTax As TextBox
    Public WithEvents chkIsTradeIncome As CheckBox
    Public WithEvents Label7 As Label
    Public WithEvents Label21 As Label
    Public WithEvents txtAmtMarketGain As TextBox
    Public WithEvents Label5 As Label
    Public WithEvents Label11 As Label
    Public WithEvents Label23 As Label
    Public WithEvents Label73 As Label
    Public WithEvents Label72 As Label
    Public WithEvents Label70 As Label
    Public WithEvents Label71 As Label
    Public WithEvents Label66 As Label
    Public WithEvents Label69 As Label
    Public WithEvents Label67 As Label
    Public WithEvents Label68 As Label
    Public WithEvents txtCompanyName As TextBox
    Public WithEvents txtState2 As TextBox
    Public WithEvents txtState1 As TextBox
    Public WithEvents txtStateIDNo2 As TextBox
    Public WithEvents txtStateIDNo1 As TextBox
    Public WithEvents txtStateTaxWithheld2 As TextBox
    Public WithEvents txtStateTaxWithheld1 As TextBox
    Public WithEvents Label12 As Label
    Public WithEvents Label29 As Label

    Public BChange As Boolean = False
    ''' <summary>
    ''' Created once with the control and reused; the Set methods reload data into this instance
    ''' rather than replacing it.
    ''' </summary>
    Public Vm As New IrsForm1099GVm(_currentRecipientVm)
    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        BChange = False
    End Sub

    ''' <summary>
    ''' After deleting through the view model, the fields are cleared and the control is disabled
    ''' until a Set method enables it again.
    ''' </summary>
    Public Sub Delete()
        Vm.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Me.Enabled = False
        BChange = False
    End Sub

    Public Function Changes() As Boolean
        If BChange Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns Nothing when neither a last name nor a company name is present, a non-empty
    ''' dictionary of validation errors, or the result of UpdateTaxData when validation passes.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)

        ' Runs first so the validator sees the current text of the controls rather than the last
        ' loaded values.
        CopyViewToVm()

        Dim validationResults As Dictionary(Of String, String)
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", vbInformation, "1099-G")
            ' The change flag is cleared here even though nothing was saved.
            BChange = False
            Return Nothing
        End If

        Dim validator As New Validation.Validator1099G()
        validationResults = validator.Valid(Vm)
        ' On validation errors BChange stays set, so Changes still reports unsaved edits.
        If validationResults.Count > 0 Then
            Return validationResults
        End If

        If validationResults.Count = 0 Then
            validationResults = Vm.UpdateTaxData()
            BChange = False
        End If
        Return validationResults

    End Function

    ''' <summary>
    ''' Used for a new record: loads recipient data instead of stored tax data, so only the general
    ''' fields are filled and the tax boxes stay reset.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub


    ''' <summary>
    ''' Used for an existing record: tax data is retrieved with trans as well as the recipient and
    ''' filer ids, and FillTaxData runs after FillData.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)

        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)

        ' Fields are reset before filling so values from a previously shown record do not remain.
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    Private Sub IrsFor1099GUC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me) ' turn this off if you want
        ' Change tracking is reset before the event handlers are attached.
        mintCount = 0
        BChange = False
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear
    End Sub

    Private Sub CopyViewToVm()

        Vm.CurrFilerId = _payerId
        ' The CheckState value is assigned directly, while the two trade-income and second-notice
        ' flags below use Checked.
        Vm.IsVoid = chkIsVoid.CheckState
        Vm.IsCorrected = chkIsCorrected.CheckState
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper
        Vm.AmtUnemployment = Validation.ValidationList.CheckAmtField(txtAmtUnemployment.Text)
        Vm.AmtStateRefunds = Validation.ValidationList.CheckAmtField(txtAmtStateRefunds.Text)
        ' The Box 2 tax year goes through the same amount check as the money fields.
        Vm.Box2TaxYear = Validation.ValidationList.CheckAmtField(txtBox2TaxYear.Text)
        Vm.AmtFederalTax = Validation.ValidationList.CheckAmtField(txtAmtFederalTax.Text)
        Vm.AmtRtaa = Validation.ValidationList.CheckAmtField(txtAmtRTAA.Text)
        Vm.AmtGrants = Validation.ValidationList.CheckAmtField(txtAmtGrants.Text)
        Vm.AmtAgriculture = Validation.ValidationList.CheckAmtField(txtAmtAgriculture.Text)
        Vm.AmtMarketGain = Validation.ValidationList.CheckAmtField(txtAmtMarketGain.Text)
        Vm.State1 = txtState1.Text
        Vm.State2 = txtState2.Text
        Vm.StateIdNo1 = txtStateIDNo1.Text
        Vm.StateIdNo2 = txtStateIDNo2.Text
        Vm.StateTaxWithheld1 = Validation.ValidationList.CheckAmtField(txtStateTaxWithheld1.Text)
        Vm.StateTaxWithheld2 = Validation.ValidationList.CheckAmtField(txtStateTaxWithheld2.Text)
        Vm.IsTradeIncome = chkIsTradeIncome.Checked
        Vm.IsSecondTaxIdNotice = chkIsSecondTaxIdNotice.Checked

    End Sub


End Class
