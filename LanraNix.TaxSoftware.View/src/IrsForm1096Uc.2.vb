' Part of a user control for IRS Form 1096 that keeps payer data in an IrsForm1096Vm and a set of
' form-type check boxes. SetViewModel is the entry point. It loads the chosen payer into the view
' model and shows it. It then resets the tax fields, gathers the check boxes into a list, resets
' them and enables the control. BChange tracks unsaved edits, and Changes reports it.
Option Explicit On
Imports System.ComponentModel
Imports System.Data.Common
Imports System.Diagnostics.Eventing
Imports System.Security.Cryptography
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports LanraNix.TaxSoftware.EfileService
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.Utilities
Imports LanraNix.TaxSoftware.View.Utilities
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1096Uc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents Label48 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents lblInstruction As System.Windows.Forms.Label
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label55 As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label

    ''' <summary>
    ''' Cleared again in the constructor after InitializeComponent, so any value set while the
    ''' designer builds the controls is dropped.
    ''' </summary>
    Public BChange As Boolean = False
    ''' <summary>
    ''' The reference is read-only, but LoadCheckBoxes adds the designer-created form-type boxes to
    ''' its contents.
    ''' </summary>
    Private ReadOnly _formType As New List(Of System.Windows.Forms.CheckBox)
    Public GetFormType As String = String.Empty
    ''' <summary>
    ''' A field initializer runs before the constructor body, so this receives whatever
    ''' _currentRecipientVm holds at that moment.
    ''' </summary>
    Public Vm As New IrsForm1096Vm(_currentRecipientVm)


    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get

        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        BChange = False
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Returns the current value of BChange.
    ''' </summary>
    Public Function Changes() As Boolean
        If BChange Then
            Changes = True
        Else
            Changes = False
        End If
    End Function

    ''' <summary>
    ''' filer is only passed on to RetrievePayerData. The view model is loaded before FillData
    ''' displays it, and the boxes are listed before ResetCheckbox runs. The control is enabled
    ''' last.
    ''' </summary>
    Public Sub SetViewModel(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillData()

        ResetTaxData()
        LoadCheckBoxes()
        ResetCheckbox(Nothing)

        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' Each call appends all 33 boxes in this fixed order, so the boxes must already exist from
    ''' InitializeComponent.
    ''' </summary>
    Private Sub LoadCheckBoxes()
        _formType.Add(IrsFormDataW2g)
        _formType.Add(IrsFormData1097BTC)
        _formType.Add(IrsFormData1098)
        _formType.Add(IrsFormData1098C)
        _formType.Add(IrsFormData1098E)
        _formType.Add(IrsFormData1098F)
        _formType.Add(IrsFormData1098Q)
        _formType.Add(IrsFormData1098t)
        _formType.Add(IrsFormData1099A)
        _formType.Add(IrsFormData1099b)
        _formType.Add(IrsFormData1099c)
        _formType.Add(IrsFormData1099Cap)
        _formType.Add(IrsFormData1099Div)
        _formType.Add(IrsFormData1099G)
        _formType.Add(IrsFormData1099Int)
        _formType.Add(IrsFormData1099K)
        _formType.Add(IrsFormData1099LS)
        _formType.Add(IrsFormData1099Ltc)
        _formType.Add(IrsFormData1099Misc)
        _formType.Add(IrsFormData1099Oid)
        _formType.Add(IrsFormData1099Patr)
        _formType.Add(IrsFormData1099Q)
        _formType.Add(IrsFormData1099QA)
        _formType.Add(IrsFormData1099R)
        _formType.Add(IrsFormData1099S)
        _formType.Add(IrsFormData1099Sa)
        _formType.Add(IrsFormData1099SB)
        _formType.Add(IrsFormData3921)
        _formType.Add(IrsFormData3922)
        _formType.Add(IrsFormData5498)
        _formType.Add(IrsFormData5498Esa)
        _formType.Add(IrsFormData5498QA)
        _formType.Add(IrsFormData5498Sa)

    End Sub

End Class
