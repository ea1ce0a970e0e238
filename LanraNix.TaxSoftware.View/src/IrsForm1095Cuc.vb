Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' The 1095-C: one employee's offer of coverage by month from the employer (Part II, lines 14-16)
''' and, when the employer's coverage is self-insured, the covered individuals (Part III, lines
''' 17-34). The employee (Part I) and the employer are shown as saved on the payer's lists.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1095Cuc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    Public BChange As Boolean = False
    Private _payerId As Integer
    ''' <summary>Built while _currentRecipientVm is still Nothing: the recipient and payer arrive through SetNewViewModel or SetViewModel.</summary>
    Public Vm As New IrsForm1095CVm(_currentRecipientVm)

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
        SetEventHandlers()
        BChange = False
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Public Function Changes() As Boolean
        Return BChange
    End Function

    ''' <summary>A new 1095-C for the recipient of the payer.</summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>The payer only: the employee is chosen from the list of recipients.</summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        BaseIrsFormVm.DtTax = New DataTable()
        ResetPayerAndRecipientData()
        ResetTaxData()
        FillData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>The saved 1095-C (recipient, transaction) of the payer.</summary>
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

    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

    ''' <summary>The control stays disabled after a delete until a form is opened again.</summary>
    Public Sub Delete()
        Vm.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Enabled = False
        BChange = False
    End Sub

    ''' <summary>Nothing when no employee is shown; else the refusals, or an empty dictionary once saved.</summary>
    Public Function Save() As Dictionary(Of String, String)
        CopyViewToVm()
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) Then
            MsgBox("Please select an employee first.", MsgBoxStyle.Information, "1095-C")
            BChange = False
            Return Nothing
        End If
        Dim d = New Validator1095C().Valid(Vm)
        If d.Count > 0 Then Return d
        d = Vm.UpdateTaxData()
        BChange = False
        Return d
    End Function

    Private Sub IrsForm1095Cuc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Utilities.View.WinForms.Style.ChangeControlColors(Me)
        lblFormYear.Text = BaseVm.SoftwareTaxYear
        BChange = False
    End Sub

    Private Sub lblInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Try
            Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1095CInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1095-C")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
