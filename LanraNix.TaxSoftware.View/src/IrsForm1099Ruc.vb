' A WinForms user control for entering one 1099-R record for a recipient under a payer, backed by
' an IrsForm1099Rvm held in Vm. A caller loads a record first: SetNewViewModel for a new one or
' SetViewModel for an existing one, and each of them enables the control. Save copies every
' control into Vm, runs its own checks on the payment date, the Box 11 year and small Box 1
' amounts, then calls Validator1099R, and asks Vm to update the tax data only when no errors come
' back. BChange marks unsaved edits and is cleared after each load, delete or successful save.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.TaxSoftware.ViewModel.Service
Imports LanraNix.TaxSoftware.Models
Imports LanraNix.TaxSoftware.ViewModel.BaseVm
Partial Public Class IrsForm1099Ruc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label42 As Label
    Friend WithEvents Panel20 As Panel
    Public WithEvents Label46 As Label
    Public WithEvents Label47 As Label
    Public WithEvents Label53 As Label
    Public WithEvents Label54 As Label
    Friend WithEvents Panel21 As Panel
    Public WithEvents Label55 As Label
    Public WithEvents Label57 As Label
    Friend WithEvents Panel22 As Panel
    Public WithEvents Label58 As Label
    Public WithEvents Label59 As Label
    Public WithEvents Label60 As Label
    Public WithEvents Label61 As Label
    Public WithEvents Label62 As Label
    Friend WithEvents chkIsFATCA As CheckBox
    Public WithEvents lblEfileMsg As Label
    Public WithEvents txtStateTaxWithheld2 As TextBox
    Public WithEvents txtStateTaxWithheld1 As TextBox
    Public WithEvents txtState2 As TextBox
    Public WithEvents txtState1 As TextBox
    Public WithEvents txtStateIdNo2 As TextBox
    Public WithEvents txtStateIdNo1 As TextBox
    Public WithEvents txtStateDistribution2 As TextBox
    Public WithEvents txtStateDistribution1 As TextBox
    Public WithEvents txtLocalTaxWithheld2 As TextBox
    Public WithEvents txtLocalTaxWithheld1 As TextBox
    Public WithEvents txtLocal2 As TextBox
    Public WithEvents txtLocal1 As TextBox
    Public WithEvents txtLocalDistribution2 As TextBox
    Public WithEvents txtLocalDistribution1 As TextBox
    Public WithEvents Label63 As Label
    Friend WithEvents Panel23 As Panel
    Public WithEvents Label64 As Label
    Public WithEvents dtpPaymentDate As TextBox
    Friend WithEvents Panel25 As Panel

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' Changes reports this flag. Loading, Delete and a successful Save set it back to False.
    ''' </summary>
    Public BChange As Boolean = False
    ''' <summary>
    ''' Holds the filer passed to the last SetNewViewModel or SetViewModel call; CopyViewToVm writes
    ''' it into Vm.CurrFilerId before each save.
    ''' </summary>
    Dim _payerId As Integer
    Private _readyFillNum As Integer
    Private _fillNum As Integer
    ''' <summary>
    ''' This field initializer runs before any code has assigned _currentRecipientVm, so the view
    ''' model is constructed with Nothing.
    ''' </summary>
    Public Vm As New IrsForm1099Rvm(_currentRecipientVm)

    ''' <summary>
    ''' The MdiHostVm for the Form
    ''' </summary>
    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal Value As MdiHostVm)
            _currMdiHostVm = Value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        BChange = False
    End Sub

    ' Delete action is called on the ViewModel.
    Public Sub Delete()

        ' The view model is deleted first and the controls are cleared afterwards; the control
        ' then stays disabled until the next SetNewViewModel or SetViewModel call enables it
        ' again.
        Vm.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Me.Enabled = False
        BChange = False

    End Sub


    ' Whether The UI has any unsaved changes
    Public Function Changes() As Boolean
        ' Returns BChange unchanged.
        If Not BChange Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Returns Nothing when a message box stops the save, the validator's non-empty dictionary when
    ''' fields are invalid, or otherwise the dictionary from Vm.UpdateTaxData.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        ' Copies first because the Box 1 check below reads Vm.AmtGrossDistribution rather than the
        ' text box.
        CopyViewToVm()

        ' A save needs either a recipient last name or a company name.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso
         String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-R")
            Return Nothing
        End If


        Dim validator As New Validator1099R()
        ' Save the VM but let the Validator
        ' check the individual fields in it

        If dtpPaymentDate.Text = "MM/DD/YYYY" Then
            Vm.PaymentDate = ""
            dtpPaymentDate.Text = ""
        End If

        Dim dt As DateTime
        Dim sMin As DateTime = DateTime.Parse("1900-1-1")
        ' The upper bound is the last day of the software's tax year, so a payment dated later in
        ' that year still passes.
        Dim sMax As DateTime = New DateTime(BaseVm.SoftwareTaxYear, 12, 31)

        ' Any non-empty text that does not parse as a date is rejected before the range check
        ' runs.
        If Not String.IsNullOrEmpty(dtpPaymentDate.Text) AndAlso
            Not DateTime.TryParse(dtpPaymentDate.Text, dt) AndAlso
            Not String.IsNullOrEmpty(dtpPaymentDate.Text) Then
            MsgBox("Invalid date format in Date of payment.")
            Return Nothing
        Else
            ' Both limits are inclusive, so 1/1/1900 and 12/31 of the tax year are both accepted. TryParse
            ' reads the text with the current culture.
            If DateTime.TryParse(dtpPaymentDate.Text, dt) Then
                If dt > sMax Then
                    MsgBox("Date of payment has to be on or before 12/31/" & BaseVm.SoftwareTaxYear & ".")
                    Return Nothing
                ElseIf dt < sMin Then
                    MsgBox("Date of payment must be after 01/01/1900.")
                    Return Nothing
                End If
            End If
        End If
        Dim rothYear As Integer
        ' An empty Box 11 is allowed. Otherwise the text must parse as an integer from 1900
        ' through the tax year, inclusive: "19x5" fails to parse, and the year after the tax year
        ' is out of range.
        If Not String.IsNullOrEmpty(txtFirstYearOfRoth.Text) AndAlso
            (Not Integer.TryParse(txtFirstYearOfRoth.Text, rothYear) OrElse rothYear > BaseVm.SoftwareTaxYear OrElse rothYear < 1900) Then
            MsgBox("The year in Box 11 is incorrect.", MsgBoxStyle.Critical, "1099-R")
            Return Nothing
        End If


        ' The under-$10 prompt applies only to forms not marked corrected. Val works on the amount
        ' already cleaned by CheckAmtField, so 9.99 triggers the prompt while 0 and 10 do not.
        If Not chkIsCorrected.Checked Then
            If Not String.IsNullOrEmpty(txtAmtGrossDistribution.Text) AndAlso
            Val(Vm.AmtGrossDistribution) > 0 AndAlso Val(Vm.AmtGrossDistribution) < 10 Then
                ' Answering No clears Box 1, resets the correction-related data, clears BChange
                ' and returns without saving. Answering Yes continues to validation.
                If MsgBox("You are not required to file this Form if Box 1 amount is less than $10.00." & vbCrLf &
                       " Would you like to continue to save form?",
                              MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "1099-R") = vbNo Then
                    txtAmtGrossDistribution.Text = String.Empty
                    ResetTaxDataForCorrection()
                    chkIsCorrected.CheckState = CheckState.Unchecked
                    BChange = False
                    Return Nothing
                End If
            End If
        End If

        ' The validator returns a dictionary of problems; a non-empty one goes back to the caller
        ' and nothing is saved.
        Dim returndic = validator.Valid(Vm)
        If returndic.Count > 0 Then
            Return returndic
        Else
            If (returndic.Count = 0) Then
                ' The dictionary from UpdateTaxData replaces the empty one, and the caller
                ' receives it.
                returndic = Vm.UpdateTaxData()

                ' Reset changes for a  given recipient to current file
                BChange = False
            End If
            Return returndic
        End If

    End Function
    ''' <summary>
    ''' This method sets the new record view model.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        ' For a new record, recipient data is loaded instead of tax data, FillTaxData is not
        ' called, and the payment date starts as the gray placeholder that Save treats as blank.
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)

        ResetTaxData()
        FillData()

        _payerId = filer
        dtpPaymentDate.Text = "MM/DD/YYYY"
        dtpPaymentDate.ForeColor = Color.Gray

        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' This method sets the view model
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        ' For an existing record, the trans value goes to RetrieveTaxData, and FillTaxData runs
        ' after FillData so the stored amounts appear in the controls.
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()

        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Applies the shared colour style, clears BChange, sets up the event handlers and shows the
    ''' software tax year on the form.
    ''' </summary>
    Private Sub IrsFor1099RUC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        LanraNix.Utilities.View.WinForms.Style.ChangeFormColors(Me)
        LanraNix.Utilities.View.WinForms.Style.ChangeControlColors(Me)
        mintCount = 0

        BChange = False
        SetEventHandlers()
        lblFormYear.Text = SoftwareTaxYear
    End Sub

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        ' The check state is stored as an integer (Unchecked 0, Checked 1, Indeterminate 2), while
        ' the other check boxes are copied as Booleans.
        Vm.IsCorrected = CInt(chkIsCorrected.CheckState)
        ' Each amount field passes through ValidationList.CheckAmtField before it is stored; the
        ' text boxes themselves are not changed.
        Vm.AmtGrossDistribution = ValidationList.CheckAmtField(txtAmtGrossDistribution.Text)
        Vm.AmtTaxable = ValidationList.CheckAmtField(txtAmtTaxable.Text)
        Vm.AmtCapitalGain = ValidationList.CheckAmtField(txtAmtCapitalGain.Text)
        Vm.AmtFederalTax = ValidationList.CheckAmtField(txtAmtFederalTax.Text)
        Vm.AmtInsurance = ValidationList.CheckAmtField(txtAmtInsurance.Text)
        Vm.AmtSecurities = ValidationList.CheckAmtField(txtAmtSecurities.Text)
        ' The distribution code and the account number are stored in upper case, whatever case was
        ' typed.
        Vm.DistributionCode = UCase(txtDistributionCode.Text)
        Vm.AmtOther = ValidationList.CheckAmtField(txtAmtOther.Text)
        Vm.PercentOther = txtPercentOther.Text
        Vm.YourPercentage = txtYourPercentage.Text
        Vm.AmtToIrr = ValidationList.CheckAmtField(txtAmtToIRR.Text)
        Vm.AmtTotalContribution = ValidationList.CheckAmtField(txtAmtTotalContribution.Text)
        Vm.FirstYearOfRoth = txtFirstYearOfRoth.Text
        Vm.StateTaxWithheld1 = ValidationList.CheckAmtField(txtStateTaxWithheld1.Text)
        Vm.StateTaxWithheld2 = ValidationList.CheckAmtField(txtStateTaxWithheld2.Text)
        Vm.StateIdNo1 = txtStateIdNo1.Text
        Vm.StateIdNo2 = txtStateIdNo2.Text
        Vm.StateDistribution1 = ValidationList.CheckAmtField(txtStateDistribution1.Text)
        Vm.StateDistribution2 = ValidationList.CheckAmtField(txtStateDistribution2.Text)
        Vm.LocalTaxWithheld1 = ValidationList.CheckAmtField(txtLocalTaxWithheld1.Text)
        Vm.LocalTaxWithheld2 = ValidationList.CheckAmtField(txtLocalTaxWithheld2.Text)
        Vm.LocalDistribution1 = ValidationList.CheckAmtField(txtLocalDistribution1.Text)
        Vm.LocalDistribution2 = ValidationList.CheckAmtField(txtLocalDistribution2.Text)
        Vm.Local1 = txtLocal1.Text
        Vm.Local2 = txtLocal2.Text
        Vm.State1 = txtState1.Text
        Vm.State2 = txtState2.Text
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper
        Vm.IsNotDetermined = chkIsNotDetermined.Checked
        Vm.IsTotalDistribution = chkIsTotalDistribution.Checked
        Vm.IsIraSepSimple = chkIsIRASEPSIMPLE.Checked
        Vm.IsFatca = chkIsFATCA.Checked
        Vm.IsVoid = chkIsVoid.Checked
        ' The date text is copied as typed, placeholder included; Save then clears the placeholder
        ' from both the box and Vm.
        Vm.PaymentDate = dtpPaymentDate.Text

    End Sub

End Class
