' Runs the 1099-LTC entry form: it loads payer, recipient and, for an existing transaction, tax
' data into the view model, shows them in the controls, and on save copies the controls back,
' validates and stores them. SetNewViewModel or SetViewModel must run before Save, because they
' fill the view model, record the payer id that CopyViewToVm writes back, and enable the control;
' Delete disables it again. BChange is the flag Changes reports; each load and delete, and each
' save that passes validation, clears it. The certified-date field shows placeholder text, which
' Save turns into an empty date.
Imports LanraNix.Utilities.View.WinForms.Style
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel.Validation


Partial Public Class IrsForm1099LtcUc
    Inherits System.Windows.Forms.UserControl

#Region "Controls"

    Public WithEvents txtInsuredName2 As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents chkIsChronically As System.Windows.Forms.CheckBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents txtRecipientAddressLine1 As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientAddressLine2 As System.Windows.Forms.TextBox
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents txtRecipientAddressCityStateZip As System.Windows.Forms.TextBox
    Public WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientNameSuffix As System.Windows.Forms.TextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents txtRecipientNameFirst As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientNameLast As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientNameMiddleInitial As System.Windows.Forms.TextBox
    Public WithEvents txtInsuredAddress1 As System.Windows.Forms.TextBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents txtInsuredCity As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents txtInsuredZip As System.Windows.Forms.TextBox
    Public WithEvents cboInsuredState As System.Windows.Forms.ComboBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents lblTaxCount As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents chkIsQualifiedContract As System.Windows.Forms.CheckBox
    Public WithEvents Label12 As System.Windows.Forms.Label

#End Region

#Region "Private Variables"

    ''' <summary>
    ''' Unsaved-edit flag read by Changes; the code here only ever clears it, after loading,
    ''' deleting or a successful save.
    ''' </summary>
    Public BChange As Boolean = False

#End Region

#Region "Public Properties"

    ''' <summary>
    ''' Created once for the control and reused; the Set methods refill this instance rather than
    ''' replacing it.
    ''' </summary>
    Public Vm As TaxSoftware.ViewModel.IrsForm1099LtcVm = New TaxSoftware.ViewModel.IrsForm1099LtcVm(_currentRecipientVm)

    Public Property CurrentMdiHostVm As ViewModel.MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As ViewModel.MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

#End Region

#Region "Constructor"

    Public Sub New()

        InitializeComponent()
        BChange = False
    End Sub

#End Region

#Region "Public Methods"

    ''' <summary>
    ''' The view model deletes first, then the fields are blanked and the control is disabled, so
    ''' nothing can be edited until SetNewViewModel or SetViewModel enables it again.
    ''' </summary>
    Public Sub Delete()
        Vm.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Enabled = False
        BChange = False
    End Sub

    ''' <summary>
    ''' Determine if there are changes to the current form's data
    ''' </summary>
    ''' <returns>Returns true/false based on whether form's data was changed.</returns>
    Public Function Changes() As Boolean
        ' Reports the flag as it stands.
        If BChange = True Then
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Save the data in the transaction.
    ''' </summary>
    ''' <returns></returns>
    Public Function Save() As Dictionary(Of String, String)
        'Copy form values to the transaction (we don't copy the entire form to the ViewModel because we would then 
        'lose all of the other states (records, etc.))
        CopyViewToVm()
        ' A recipient counts as present if either a last name or a company name is filled in.
        ' Returning Nothing, not an empty dictionary, lets the caller tell this case from a
        ' successful save; the view model was already updated above.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, "1099-LTC")
            Return Nothing
        End If
        'Instantiate the Validator for this tax form
        Dim validator1099Ltc As New ViewModel.Validation.Validator1099Ltc()
        ' This must follow CopyViewToVm, which copied the placeholder text verbatim, so the
        ' validator never sees "MM/DD/YYYY" as a date.
        If DtpCertified.Text = "MM/DD/YYYY" Then
            Vm.DateCertified = ""
        End If
        ' A non-empty result returns without storing and leaves BChange set.
        Dim errors = validator1099Ltc.Valid(Vm)
        If errors.Count > 0 Then
            Return errors
        End If
        If errors.Count = 0 Then
            ' The validator's empty result is replaced by whatever the store step returns.
            errors = Vm.UpdateTaxData()
            BChange = False
        End If
        Return errors
    End Function

    ''' <summary>
    ''' Starts a new form for a recipient: payer and recipient data are loaded, but no tax data, so
    ''' the tax fields stay blank.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        _payerId = filer
        ' Gray placeholder text marks that no certified date has been entered yet.
        DtpCertified.Text = "MM/DD/YYYY"
        DtpCertified.ForeColor = System.Drawing.Color.Gray
        BChange = False
        Enabled = True

    End Sub
    ''' <summary>
    ''' This handler has no Handles clause, so it must be attached at runtime to chkIsPerDiem and
    ''' chkIsReimbursed (box 3) and to chkIsChronically and chkIsTerminally (box 5), for the boxes of
    ''' each pair to stay mutually exclusive. It matches on the
    ''' controls' Name strings, so renaming either control silently breaks it.
    ''' </summary>
    Private Sub CheckBox3And5_Checked(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim chkBoxClicked = DirectCast(sender, CheckBox)      'cast the sender back to CheckBox
        ' Only a box that becomes checked clears its partner. When the partner is cleared, its
        ' Checked is False, so if this handler runs for it too, it stops here without looping.
        ' Example: checking chkIsPerDiem while chkIsReimbursed is checked clears chkIsReimbursed,
        ' and that box's own change does nothing further.
        If (chkBoxClicked.Checked = True) Then               'determine if current check's value is set to true
            'Checking the second value
            If chkBoxClicked.Name = "chkIsPerDiem" And chkIsReimbursed.Checked = True Then
                chkIsReimbursed.Checked = False
            End If

            If chkBoxClicked.Name = "chkIsReimbursed" And chkIsPerDiem.Checked = True Then
                chkIsPerDiem.Checked = False
            End If

            ' Box 5: chronically or terminally ill, one of the two.
            If chkBoxClicked.Name = "chkIsChronically" And chkIsTerminally.Checked = True Then
                chkIsTerminally.Checked = False
            End If

            If chkBoxClicked.Name = "chkIsTerminally" And chkIsChronically.Checked = True Then
                chkIsChronically.Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens an existing transaction: its tax data is loaded by transaction key and shown through
    ''' FillTaxData, after the recipient and payer fields are filled.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

#End Region

#Region "Public Events"


    Private Sub IrsFor1099INTUC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ChangeFormColors(Me)
        ChangeControlColors(Me)

        ' Resets this shared counter each time the form loads.
        modTitleFlash.mintCount = 0
        BChange = False
        SetEventHandlers()

        ' The year label comes from the software's tax year.
        lblFormYear.Text = TaxSoftware.ViewModel.BaseVm.SoftwareTaxYear

    End Sub

#End Region

#Region "Copy data to the ViewModel"

    Private Sub CopyViewToVm()

        ' The payer id saved by the Set methods goes back with the data, so the save is tied to
        ' the payer that was loaded.
        Vm.CurrFilerId = _payerId
        ' Check boxes pass their CheckState, not just Checked.
        Vm.IsVoid = chkIsVoid.CheckState
        Vm.IsCorrected = chkIsCorrected.CheckState
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper
        Vm.IsQualifiedContract = chkIsQualifiedContract.CheckState
        ' Amounts pass through CheckAmtField, so the view model gets the normalized text rather
        ' than raw input.
        Vm.AmtGrossBenefits = ValidationList.CheckAmtField(txtAmtGrossBenefits.Text)
        Vm.AmtDeathBenefits = ValidationList.CheckAmtField(txtAmtDeathBenefits.Text)
        Vm.IsPerDiem = chkIsPerDiem.CheckState
        Vm.IsReimbursed = chkIsReimbursed.CheckState
        Vm.InsuredTaxId = txtInsuredTaxId.Text
        Vm.InsuredName1 = txtInsuredName1.Text
        Vm.InsuredName2 = txtInsuredName2.Text
        Vm.InsuredAddress1 = txtInsuredAddress1.Text
        Vm.InsuredCity = txtInsuredCity.Text.Trim
        ' SelectedValue is Nothing when no state is chosen, and that is stored as it is.
        Vm.InsuredState = cboInsuredState.SelectedValue
        Vm.InsuredZip = txtInsuredZip.Text.Trim
        Vm.IsChronically = chkIsChronically.CheckState
        Vm.IsTerminally = chkIsTerminally.CheckState
        ' The placeholder text is copied as it is; Save clears it afterwards.
        Vm.DateCertified = DtpCertified.Text


    End Sub

    Private Sub txtTaxId_Leave(sender As Object, e As EventArgs) Handles txtInsuredTaxId.Leave
        ' The field is reformatted on leaving it, and the formatted text replaces what was typed.
        txtInsuredTaxId.Text = LanraNix.Utilities.StringUtil.GetFormattedTaxId(txtInsuredTaxId.Text, True)


        ' Checked only when formatting gives 11 characters, as nine digits with two separators
        ' would; shorter input is kept without the check. The message only warns, and the text
        ' remains in the field.
        If txtInsuredTaxId.Text.Length = 11 Then
            If Not LanraNix.TaxSoftware.ViewModel.Validation.ValidationTaxId.IsValidTaxId(txtInsuredTaxId.Text, True, False) Then
                MsgBox("Please enter a valid TIN." & Environment.NewLine & "-SSN could not be:" & Environment.NewLine & "*First 3-digit:666. " & Environment.NewLine & "*000-XX-XXXX,XXX-00-XXXX,XXX-XX-0000." & Environment.NewLine & "*123-45-6789,219-09-9999,078-05-1120." & Environment.NewLine & "*111-11-1111,222-22-2222,333-33-3333,etc", Microsoft.VisualBasic.MsgBoxStyle.Exclamation, "Error")
            End If
        End If
    End Sub

#End Region

End Class
