' Holds one 1099-MISC record for editing. SetNewViewModel or SetViewModel loads payer data plus
' recipient or tax data into Vm, fills the controls and enables the control. Save copies every
' field back into Vm and validates it, and writes tax data only when validation passes. Delete
' clears the record and disables the control. BChange is the shared change flag that each of these
' resets and Changes reports; _payerId is set on load and read by Save, so a load must come before
' Save.
#Region "Using directives"

Imports LanraNix.TaxSoftware.EfileService
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.UpdateCheck
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities.View
Imports LanraNix.Utilities.View.WinForms
Imports System.ServiceModel
Imports Microsoft.Reporting.WinForms
Imports System.Xml.XPath
Imports System.ComponentModel
Imports LanraNix.TaxSoftware.ViewModel.Extensions

#End Region ' Using directives

Partial Public Class IrsForm1099MiscUc
    Inherits System.Windows.Forms.UserControl

#Region "Controls"

    Public WithEvents txtCompanyName As TextBox
    Public WithEvents txtOtherIncome As TextBox
    Public WithEvents Label34 As Label
    Public WithEvents Label18 As Label
    Public WithEvents Label33 As Label
    Public WithEvents Label24_8 As Label
    Public WithEvents Label21 As Label
    Public WithEvents Label7 As Label
    Public WithEvents Label24_10 As Label
    Public WithEvents Label5 As Label
    Public WithEvents Label51 As Label
    Public WithEvents Label35 As Label
    Public WithEvents Label49 As Label
    Public WithEvents Label24_14 As Label
    Public WithEvents Label24_13 As Label
    Public WithEvents Label50 As Label
    Public WithEvents Label53 As Label
    Public WithEvents chkIsSsnRecipient As CheckBox
    Public WithEvents Label26 As Label
    Public WithEvents Label44 As Label
    Public WithEvents Label58 As Label

#End Region 'Controls

#Region "Class Level Declarations"

#End Region 'Class Level Declarations

#Region "Public Variables and Properties"

    ''' <summary>
    ''' Change flag that every load, Delete and Save (including the refused save with no recipient)
    ''' sets back to False; Save leaves it as it is when validation fails.
    ''' </summary>
    Public BChange As Boolean = False

    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

#End Region 'Public Variables and Properties

    ''' <summary>
    ''' Created once with the control, using whatever _currentRecipientVm holds before
    ''' InitializeComponent runs; later loads refill this same instance rather than replacing it.
    ''' </summary>
    Public Vm As New IrsForm1099MiscVm(_currentRecipientVm)

#Region "Constructors"

    Public Sub New()

        ' This method call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        BChange = False

    End Sub

#End Region 'Constructors

#Region "Private Functions, Methods and Event Handlers"

    ''' <summary>
    ''' Uppercases the text of the box that lost focus, so "ca" becomes "CA"; the sender must be a
    ''' TextBox or the assignment to t throws.
    ''' </summary>
    Private Sub StateBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim t As TextBox = sender
        Dim tv As String = t.Text
        t.Text = UCase(tv)
    End Sub

#End Region ' Private Functions, Methods and Event Handlers

#Region "Public Functions and Subs"

#Region "Vm Commands"

    ''' <summary>
    ''' Vm.Delete runs before the screen is cleared, and the control stays disabled until
    ''' SetNewViewModel or SetViewModel enables it again.
    ''' </summary>
    Public Sub Delete()
        Vm.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()

        Me.Enabled = False
        BChange = False

    End Sub

    Public Function Changes() As Boolean

        If BChange = True Then
            Changes = True
        Else
            Changes = False
        End If
        Return Changes

    End Function

    ''' <summary>
    ''' Returns Nothing when neither a last name nor a company name is entered, after showing a
    ''' message. Returns the validator's messages when there are any, without writing tax data.
    ''' Otherwise returns the result of Vm.UpdateTaxData. Callers must handle the Nothing case.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)

        ' Runs before the recipient check, so Vm holds the screen values even when the save is
        ' refused.
        CopyViewToVm()

        ' Check for required fields and return appropriate message
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso
           String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", vbInformation, "1099-MISC")
            BChange = False
            Return Nothing
        End If
        Dim validationMsgs = New Validator1099Misc().Valid(Vm)
        If validationMsgs.Count > 0 Then
            Return validationMsgs
        End If
        ' Always true here, because a non-empty result has already returned.
        If validationMsgs.Count = 0 Then
            validationMsgs = Vm.UpdateTaxData()
            BChange = False
        End If

        Return validationMsgs

    End Function

    ''' <summary>
    ''' Starts a new record for a recipient: it loads payer and recipient data but no tax data.
    ''' ResetTaxData runs before FillData so amounts from the previous record do not stay on screen.
    ''' The ByRef arguments are not reassigned.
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
    ''' Opens an existing record identified by trans, with the same steps as SetNewViewModel plus
    ''' FillTaxData to show the stored amounts.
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

#End Region 'Vm Commands

#Region "Data Conversions Between View and ViewModel"

    ''' <summary>
    ''' Amount boxes pass through ValidationList.CheckAmtField. OtherIncome, Rents, Royalties and
    ''' the state codes and IDs go across as raw text, and check boxes pass their CheckState.
    ''' </summary>
    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        Vm.HasPayerMadeDirectSalesGt5000 = chkHasPayerMadeDirectSalesGt5000.CheckState
        Vm.IsCorrected = chkIsCorrected.CheckState
        Vm.IsFatcaFilingRequirement = chkIsFatcaFilingRequirement.CheckState
        Vm.IsSecondTaxIdNotice = chkIsSecondTaxIdNotice.CheckState
        Vm.TransId = lblClientId.Text
        ' With an empty label, the previous Vm.RecipientId is kept; non-numeric text makes CInt
        ' throw.
        If Not String.IsNullOrEmpty(lbId.Text) Then
            Vm.RecipientId = CInt(lbId.Text)
        End If
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper()
        Vm.CropInsuranceProceeds = ValidationList.CheckAmtField(txtCropInsuranceProceeds.Text)
        Vm.FederalTaxWithheld = ValidationList.CheckAmtField(txtFederalTaxWithheld.Text)
        Vm.FishingBoatProceeds = ValidationList.CheckAmtField(txtFishingBoatProceeds.Text)
        Vm.NonEmployeeCompensation = ValidationList.CheckAmtField(txtNonEmployeeCompensation.Text)
        Vm.OtherIncome = txtOtherIncome.Text
        Vm.PmtExcessGoldenParachute = ValidationList.CheckAmtField(txtPmtExcessGoldenParachute.Text)
        Vm.PmtGrossProceedsToAttorney = ValidationList.CheckAmtField(txtPmtGrossProceedsToAttorney.Text)
        Vm.PmtMedicalAndHealthCare = ValidationList.CheckAmtField(txtPmtMedicalAndHealthCare.Text)
        Vm.PmtSubstituteInLieuOfDivOrInt = ValidationList.CheckAmtField(txtPmtSubstituteInLieuOfDivOrInt.Text)
        Vm.Rents = txtRents.Text
        Vm.Royalties = txtRoyalties.Text
        Vm.Section409ADeferrals = ValidationList.CheckAmtField(txtSection409ADeferrals.Text)
        Vm.Section409AIncome = ValidationList.CheckAmtField(txtSection409AIncome.Text)
        Vm.StateCode1 = txtStateCode1.Text
        Vm.StateCode2 = txtStateCode2.Text
        Vm.StateId1 = txtStateId1.Text
        Vm.StateId2 = txtStateId2.Text
        Vm.StateIncome1 = ValidationList.CheckAmtField(txtStateIncome1.Text)
        Vm.StateIncome2 = ValidationList.CheckAmtField(txtStateIncome2.Text)
        Vm.StateTaxWithheld1 = ValidationList.CheckAmtField(txtStateTaxWithheld1.Text)
        Vm.StateTaxWithheld2 = ValidationList.CheckAmtField(txtStateTaxWithheld2.Text)
    End Sub

#End Region 'Data Conversions Between View and ViewModel

#End Region 'Public Functions and Subs

#Region "Event Handlers"

#End Region 'Event Handlers

End Class
