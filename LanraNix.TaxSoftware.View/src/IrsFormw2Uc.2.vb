' Edits one W-2 record by moving values between the form's fields and a single IrsFormW2Vm
' instance. A caller loads the control with SetNewViewModel (payer and recipient only) or
' SetViewModel (payer plus stored tax data for a transaction). Both loaders clear the tax fields,
' fill the view, remember the payer id and enable the control. Save copies the form into the view
' model, checks that a recipient is present, runs W2Validator and only then asks the view model to
' update the tax data. BChange is the shared dirty flag that Changes reports and that the loaders,
' Delete and a successful Save clear.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

Partial Public Class IrsFormw2Uc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtNonqualifiedPlans As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientNameLast As System.Windows.Forms.TextBox
    Public WithEvents txtSSWages As System.Windows.Forms.TextBox
    Public WithEvents txtControlNumber As System.Windows.Forms.TextBox
    Public WithEvents txtMedicareWagesTips As System.Windows.Forms.TextBox
    Public WithEvents txtDependentCareBenefits As System.Windows.Forms.TextBox
    Public WithEvents txtWages As System.Windows.Forms.TextBox
    Public WithEvents Label97 As System.Windows.Forms.Label
    Public WithEvents Label98 As System.Windows.Forms.Label
    Public WithEvents Label99 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label

#Region "fields"
    Public Property CurrentMdiHostVm() As LanraNix.TaxSoftware.ViewModel.MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As LanraNix.TaxSoftware.ViewModel.MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    ''' <summary>
    ''' Dirty flag read by Changes; it is cleared in the constructor, by both loaders, by Delete and
    ''' after a successful Save.
    ''' </summary>
    Public BChange As Boolean = False

    ''' <summary>
    ''' Built once when the control is constructed and then reused; the loaders refill this same
    ''' instance instead of replacing it.
    ''' </summary>
    Public Vm As New IrsFormW2Vm(_currentRecipientVm)
#End Region

#Region "Methods"
    Public Sub New()
        MyBase.New()
        InitializeComponent()

        BChange = False

        ' Called after InitializeComponent so that the designer-created controls already exist
        ' when it runs.
        LoadCbbData()
    End Sub

    Public Sub Delete()

        ' The record is removed through the view model before the fields are cleared. Disabling
        ' the control blocks edits until one of the loaders enables it again.
        Vm.Delete()

        ResetTaxData()
        ResetPayerAndRecipientData()

        Me.Enabled = False
        BChange = False

    End Sub

    Public Function Changes() As Boolean
        If (BChange) Then
            Return True
        End If

        Return False
    End Function

    Public Function Save() As Dictionary(Of String, String)
        ' Runs before the recipient check, so Vm holds the form's values even when the save stops
        ' early.
        CopyViewToVm()

        ' Aborts only when both the last name and the city/state/zip line are empty. It returns
        ' Nothing rather than a dictionary, so callers must test for Nothing.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso
               String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "W-2")
            Return Nothing
        End If

        ' Any entry in the result means the form is invalid; it is returned at once and BChange
        ' stays set.
        Dim validationResult As Dictionary(Of String, String) = New W2Validator().Valid(Vm)
        If validationResult.Count > 0 Then
            Return validationResult
        End If

        If validationResult.Count = 0 Then
            ' The dictionary from UpdateTaxData replaces the empty validation result, and BChange
            ' is cleared whatever that dictionary contains.
            validationResult = Vm.UpdateTaxData()
            BChange = False
        End If

        Return validationResult
    End Function

    ''' <summary>
    ''' Payer data is retrieved before recipient data. The tax boxes are reset so amounts from the
    ''' previously shown W-2 do not carry over, and FillTaxData is not called because there is no
    ''' stored tax record yet.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()

        FillData()

        ' Kept so that CopyViewToVm can write it back as CurrFilerId on Save.
        _payerId = filer

        BChange = False

        Me.Enabled = True
    End Sub

    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        ' Loads the stored tax record for the given transaction, which FillTaxData then shows
        ' after FillData fills the payer and recipient fields.
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId

        Vm.ControlNo = txtControlNumber.Text
        ' Amount fields have thousands separators stripped before storing, e.g. "1,234.50" becomes
        ' "1234.50"; plain text fields are copied unchanged, and only the verification code is
        ' trimmed.
        Vm.Wages = txtWages.Text.Replace(",", String.Empty)
        Vm.FedTax = txtFedIncomeTWH.Text.Replace(",", String.Empty)
        Vm.SsWages = txtSSWages.Text.Replace(",", String.Empty)
        Vm.SsTax = txtSSTWH.Text.Replace(",", String.Empty)
        Vm.MedicareWagesTips = txtMedicareWagesTips.Text.Replace(",", String.Empty)
        Vm.MedicareTax = txtMedicareTWH.Text.Replace(",", String.Empty)
        Vm.SsTips = txtSSTips.Text.Replace(",", String.Empty)
        Vm.AllocatedTips = txtAllocatedTips.Text.Replace(",", String.Empty)
        Vm.VerificationCode = txtVerificationCode.Text.Trim()
        Vm.DependentCareBenefits = txtDependentCareBenefits.Text.Replace(",", String.Empty)
        Vm.NonqualifiedPlans = txtNonqualifiedPlans.Text.Replace(",", String.Empty)
        ' Box 12
        If cbbCodeA.SelectedIndex < 1 Then
            ' SelectedIndex below 1 covers both no selection (-1) and the first list item (0), and
            ' both store an empty code. For example, index 3 stores that item's SelectedValue as
            ' text.
            Vm.CodeA = String.Empty
        Else
            Vm.CodeA = cbbCodeA.SelectedValue.ToString()
        End If
        If cbbCodeB.SelectedIndex < 1 Then
            Vm.CodeB = String.Empty
        Else
            Vm.CodeB = cbbCodeB.SelectedValue.ToString()
        End If
        If cbbCodeC.SelectedIndex < 1 Then
            Vm.CodeC = String.Empty
        Else
            Vm.CodeC = cbbCodeC.SelectedValue.ToString()
        End If
        If cbbCodeD.SelectedIndex < 1 Then
            Vm.CodeD = String.Empty
        Else
            Vm.CodeD = cbbCodeD.SelectedValue.ToString()
        End If
        Vm.AmtA = txtAmtA.Text.Replace(",", String.Empty)
        Vm.AmtB = txtAmtB.Text.Replace(",", String.Empty)
        Vm.AmtC = txtAmtC.Text.Replace(",", String.Empty)
        Vm.AmtD = txtAmtD.Text.Replace(",", String.Empty)

        Vm.IsStatutoryEmployee = cbIsStatutoryEmployee.CheckState
        Vm.IsRetirementPlan = cbIsRetirementPlan.CheckState
        Vm.IsThirdPartySickPay = cbIsThirdPartySickPay.CheckState
        Vm.OtherLine1 = txtOtherLine1.Text
        Vm.OtherAmtLine1 = txtOtherAmt1.Text.Replace(",", String.Empty)
        Vm.OtherLine2 = txtOtherLine2.Text
        Vm.OtherAmtLine2 = txtOtherAmt2.Text.Replace(",", String.Empty)
        Vm.OtherLine3 = txtOtherLine3.Text
        Vm.OtherAmtLine3 = txtOtherAmt3.Text.Replace(",", String.Empty)

        Vm.StateCode1 = txtStateCode1.Text
        Vm.StateCode2 = txtStateCode2.Text
        Vm.StateId1 = txtStateId1.Text
        Vm.StateId2 = txtStateId2.Text

        Vm.StateWages1 = txtStateWages1.Text.Replace(",", String.Empty)
        Vm.StateWages2 = txtStateWages2.Text.Replace(",", String.Empty)
        Vm.StateIncome1 = txtStateIncomeTax1.Text.Replace(",", String.Empty)
        Vm.StateIncome2 = txtStateIncomeTax2.Text.Replace(",", String.Empty)
        Vm.LocalWages1 = txtLocalWages1.Text.Replace(",", String.Empty)
        Vm.LocalWages2 = txtLocalWages2.Text.Replace(",", String.Empty)
        Vm.LocalIncome1 = txtLocalIncomeTax1.Text.Replace(",", String.Empty)
        Vm.LocalIncome2 = txtLocalIncomeTax2.Text.Replace(",", String.Empty)
        ' Locality names also lose their commas, so "A, B" is stored as "A B".
        Vm.LocalityName1 = txtLocalityName1.Text.Replace(",", String.Empty)
        Vm.LocalityName2 = txtLocalityName2.Text.Replace(",", String.Empty)
        Vm.IsVoid = cbIsVoid.CheckState

    End Sub

#End Region
End Class
