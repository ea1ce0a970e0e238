' A WinForms user control for the 1099-DIV form that moves data between its text boxes and check
' boxes and an IrsForm1099DivVm. SetNewViewModel or SetViewModel loads payer and recipient or tax
' data into Vm, clears the controls, refills them, stores the payer id and enables the control.
' Save copies the controls back into Vm, checks that a recipient is chosen, validates, then calls
' UpdateTaxData. BChange marks unsaved edits, and Delete empties both Vm and the controls and then
' disables the control.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Partial Public Class IrsForm1099DivUc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label40 As Label
    Public WithEvents Label74 As Label
    Public WithEvents Label75 As Label
    Public WithEvents Label76 As Label
    Public WithEvents Label21 As Label
    Public WithEvents Label34 As Label
    Public WithEvents Label44 As Label
    Public WithEvents Label46 As Label
    Public WithEvents lblEfileMsg As Label
    Public WithEvents Label50 As Label
    Public WithEvents Label57 As Label
    Public WithEvents Label48 As Label

    Public Property CurrentMdiHostVm As MdiHostVm
        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
        Get
            Return _currMdiHostVm
        End Get
    End Property
    ''' <summary>
    ''' Dirty flag read by Changes. The constructor, Load, the two loaders, Delete and a successful
    ''' Save all reset it to False.
    ''' </summary>
    Public BChange As Boolean = False
    Public Vm As New IrsForm1099DivVm(_currentRecipientVm)

    Public Sub New()
        InitializeComponent()
        BChange = False
    End Sub

    ''' <summary>
    ''' Vm.Delete runs before the controls are cleared. The control then stays disabled until
    ''' SetNewViewModel or SetViewModel enables it again.
    ''' </summary>
    Public Sub Delete()
        Vm.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Enabled = False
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
    ''' Returns Nothing when no recipient is chosen, the validator's errors when there are any, and
    ''' otherwise the dictionary from Vm.UpdateTaxData. CopyViewToVm runs first, so Vm holds the
    ''' current control values even when Save stops early.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        CopyViewToVm()
        ' A recipient counts as chosen if either the last name or the company name is filled. The
        ' message shows only when both are empty.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", vbInformation, "1099-DIV")
            Return Nothing

        End If
        Dim validationErrors As Dictionary(Of String, String) = New Validator1099Div().Valid(Vm)
        If validationErrors.Count > 0 Then
            Return validationErrors
        End If
        ' Reached only with zero errors, so BChange is cleared only on the update path.
        If validationErrors.Count = 0 Then
            validationErrors = Vm.UpdateTaxData()
            BChange = False
        End If
        Return validationErrors

    End Function

    ''' <summary>
    ''' Used for a new record. Recipient data is loaded but no tax data, so FillTaxData is not
    ''' called and the amount fields stay reset.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Loads the existing record picked by recipient, filer and trans, then fills both the
    ''' recipient fields and the tax fields.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        ' Kept so CopyViewToVm can write it to Vm.CurrFilerId on the next Save.
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    Private Sub IrsFor1099DIVUC_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        modTitleFlash.mintCount = 0
        BChange = False
        ' Handlers are attached after BChange is set to False.
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear
    End Sub

    ''' <summary>
    ''' Amount boxes pass through ValidationList.CheckAmtField before being stored. The account
    ''' number is upper-cased. Void and corrected take CheckState, while the FATCA and second TIN
    ''' boxes take Checked.
    ''' </summary>
    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        Vm.IsVoid = chkIsVoid.CheckState
        Vm.IsCorrected = chkIsCorrected.CheckState
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper()
        Vm.TotalDividends = ValidationList.CheckAmtField(txtAmtTotalDividends.Text)
        Vm.QualifiedDividends = ValidationList.CheckAmtField(txtAmtQualifiedDividends.Text)
        Vm.TotalCapital = ValidationList.CheckAmtField(txtAmtTotalCapital.Text)
        Vm.Sec1250Gain = ValidationList.CheckAmtField(txtAmtSec1250Gain.Text)
        Vm.Sec1202Gain = ValidationList.CheckAmtField(txtAmtSec1202Gain.Text)
        Vm.Collectibles = ValidationList.CheckAmtField(txtAmtCollectibles.Text)
        Vm.ForeignTax = ValidationList.CheckAmtField(txtAmtForeignTax.Text)
        Vm.NonDividend = ValidationList.CheckAmtField(txtAmtNonDividend.Text)
        Vm.FederalTax = ValidationList.CheckAmtField(txtAmtFederalTax.Text)


        Vm.Section199A = ValidationList.CheckAmtField(txtSection199A.Text)


        Vm.Expenses = ValidationList.CheckAmtField(txtAmtExpenses.Text)
        Vm.ForeignTax = ValidationList.CheckAmtField(txtAmtForeignTax.Text)
        Vm.CountryPossession = txtCountryPossession.Text
        Vm.CashLiquidation = ValidationList.CheckAmtField(txtAmtCashLiquidation.Text)
        Vm.NonCashLiquidation = ValidationList.CheckAmtField(txtAmtNonCashLiquidation.Text)
        Vm.ExemptInterest = ValidationList.CheckAmtField(txtAmtExemptInterest.Text)
        Vm.BondInterest = ValidationList.CheckAmtField(txtAmtBondInterest.Text)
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
