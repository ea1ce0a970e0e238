' This part of the 1099-B entry user control declares its form fields and the entry points a host
' window calls. SetNewViewModel starts a blank entry and SetViewModel loads a stored transaction:
' each pulls data into Vm and then fills the controls. Save copies the controls into Vm, validates
' them and writes them, and Delete clears Vm and the screen. BChange is the shared dirty flag that
' Changes reports; loading, deleting and a successful save reset it.
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

Partial Public Class IrsForm1099Buc
    Inherits System.Windows.Forms.UserControl

#Region "Properties"

    Public WithEvents txtAmtBartering As System.Windows.Forms.TextBox
    Public WithEvents Label68 As System.Windows.Forms.Label
    Public WithEvents Label69 As System.Windows.Forms.Label
    Public WithEvents Label70 As System.Windows.Forms.Label
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents Label73 As System.Windows.Forms.Label
    Public WithEvents txtCUSIP As System.Windows.Forms.TextBox
    Public WithEvents Label75 As System.Windows.Forms.Label
    Public WithEvents Label76 As System.Windows.Forms.Label
    Public WithEvents Label74 As System.Windows.Forms.Label
    Public WithEvents Label77 As System.Windows.Forms.Label
    Public WithEvents Label78 As System.Windows.Forms.Label
    Public WithEvents Label79 As System.Windows.Forms.Label
    Public WithEvents Label81 As System.Windows.Forms.Label
    Public WithEvents Label80 As System.Windows.Forms.Label
    Public WithEvents txtFORM8949CodeDescription As System.Windows.Forms.TextBox
    Public WithEvents cbb8949 As System.Windows.Forms.ComboBox
    Public WithEvents lblEfileMsg As System.Windows.Forms.Label
    Public WithEvents txtDateSold As System.Windows.Forms.TextBox
    Public WithEvents txtStateIdNo2 As System.Windows.Forms.TextBox
    Public WithEvents txtStateIdNo1 As System.Windows.Forms.TextBox
    Public WithEvents txtState2 As System.Windows.Forms.TextBox
    Public WithEvents txtState1 As System.Windows.Forms.TextBox
    Public WithEvents txtStateTaxWithheld2 As System.Windows.Forms.TextBox
    Public WithEvents txtStateTaxWithheld1 As System.Windows.Forms.TextBox
    Public WithEvents txtDateAcquired As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label71 As System.Windows.Forms.Label
    Public WithEvents Label66 As System.Windows.Forms.Label
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label82 As System.Windows.Forms.Label
    Public WithEvents Label83 As System.Windows.Forms.Label

    Public BChange As Boolean = False
    ''' <summary>
    ''' This initializer runs when the control is constructed, before InitializeComponent, so it
    ''' receives whatever _currentRecipientVm holds at that moment.
    ''' </summary>
    Public Vm As New IrsForm1099BVm(_currentRecipientVm)



    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)

            _currMdiHostVm = value

        End Set
    End Property
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        BChange = False
        ' This runs after InitializeComponent so the designer-created controls, such as cbb8949,
        ' already exist.
        LoadCbbData()

    End Sub

#End Region
#Region "Public Methods"
    ''' <summary>
    ''' The record is removed through Vm before the screen is cleared, and the control stays
    ''' disabled until SetNewViewModel or SetViewModel sets Enabled again.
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
    ''' There is no Handles clause, so this runs only where it is attached with AddHandler; typing
    ''' "ca" and leaving the box turns it into "CA".
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As EventArgs)
        Dim txt As TextBox = DirectCast(sender, TextBox)
        Dim x As String = txt.Text
        txt.Text = UCase(x)
    End Sub

    ''' <summary>
    ''' There are three possible results: Nothing when no recipient is chosen, a non-empty
    ''' validation dictionary, or the result of UpdateTaxData. Callers must check for Nothing before
    ''' reading Count.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        CopyViewToVm()

        ' CopyViewToVm has already run, so Vm holds the screen values even when this early return
        ' is taken.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-B")
            Return Nothing
        End If


        Dim validator As New LanraNix.TaxSoftware.ViewModel.Validation.Validator1099B

        ' CopyViewToVm copied the grey placeholder as if it were a date, so both Vm and the box
        ' are blanked before validation, making an untouched date field read as empty.
        If txtDateAcquired.Text = "MM/DD/YYYY" Then 'handles date watermark
            Vm.DateAcquired = ""
            txtDateAcquired.Text = ""
        End If
        If txtDateSold.Text = "MM/DD/YYYY" Then 'handles date watermark
            Vm.DateSold = ""
            txtDateSold.Text = ""
        End If
        Dim dctResult As Dictionary(Of String, String) = validator.Valid(Vm)
        If dctResult.Count > 0 Then
            Return dctResult
        End If

        ' This is reached only with an empty error dictionary, and only on this path is BChange
        ' cleared.
        If dctResult.Count = 0 Then dctResult = Vm.UpdateTaxData()
        BChange = False
        Return dctResult
    End Function

    ''' <summary>
    ''' Only payer and recipient are loaded, with no tax data, and the date placeholders are set
    ''' after the reset and fill steps so they remain visible.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        txtDateSold.Text = "MM/DD/YYYY"
        txtDateSold.ForeColor = Color.Gray
        txtDateAcquired.Text = "MM/DD/YYYY"
        txtDateAcquired.ForeColor = Color.Gray
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        'The form retrieves the data based onthe currently selected recipient/filer
        Vm.RetrievePayerData(filer)
        ' RetrieveTaxData takes the place of RetrieveRecipientData here, and FillTaxData below
        ' adds the stored amounts; no date placeholders are set.
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

#End Region

    ''' <summary>
    ''' Handlers are wired here on Load, so they are not connected during construction or while
    ''' SetViewModel fills the controls before the first load.
    ''' </summary>
    Private Sub IrsFor1099BUC_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        mintCount = 0
        BChange = False
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear
        Exit Sub
    End Sub

End Class
