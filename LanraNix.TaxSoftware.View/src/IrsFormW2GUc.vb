' Provides a user control whose text boxes and labels hold wager, winnings, withholding, state and
' local entries, backed by an IrsFormW2GVm view model built in the constructor. Construction
' creates the view model, builds the controls, clears the change flag and fills the wager-type
' combo box. Delete passes removal to the view model, then clears the fields and disables the
' control. BChange is the shared flag that Changes reports to callers.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsFormW2GUc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents dptDateWon As Windows.Forms.TextBox
    Public WithEvents Label6 As Label
    Public WithEvents Label12 As Label
    Public WithEvents txtAmtFederalTax As TextBox
    Public WithEvents Label13 As Label
    Public WithEvents Label16 As Label
    Public WithEvents Label24 As Label
    Public WithEvents txtRaceName As TextBox
    Public WithEvents Label26 As Label
    Public WithEvents Label27 As Label
    Public WithEvents txtTransactionName As TextBox
    Public WithEvents Label28 As Label
    Public WithEvents Label29 As Label
    Public WithEvents txtCashierNumber As TextBox
    Public WithEvents Label14 As Label
    Public WithEvents Label30 As Label
    Public WithEvents txtAmtWagerWinnings As TextBox
    Public WithEvents Label31 As Label
    Public WithEvents Label35 As Label
    Public WithEvents txtFirstId As TextBox
    Public WithEvents txtStateTaxWithheld As TextBox
    Public WithEvents Label48 As Label
    Public WithEvents Label23 As Label
    Public WithEvents txtSecondId As TextBox
    Public WithEvents Label49 As Label
    Public WithEvents Label43 As Label
    Public WithEvents Label11 As Label
    Public WithEvents txtStateWinnings As TextBox
    Public WithEvents Label44 As Label
    Public WithEvents Label47 As Label
    Public WithEvents txtLocalWinnings As TextBox
    Public WithEvents Label50 As Label
    Public WithEvents Label52 As Label
    Public WithEvents Label53 As Label
    Public WithEvents Label55 As Label
    Public WithEvents Label56 As Label
    Public WithEvents txtLocalName As TextBox
    Public WithEvents txtStateId As TextBox
    Public WithEvents txtStateName As TextBox
    Public WithEvents Label24_8 As Label
    Public WithEvents Label10 As Label
    Public WithEvents Label58 As Label
    Public WithEvents Label54 As Label
    Public WithEvents txtTypeWager As TextBox
    Public WithEvents cboWagerType As ComboBox
    Public WithEvents lblSSNMessage As Label

    ''' <summary>
    ''' Cleared by the constructor and by Delete; Changes returns its value.
    ''' </summary>
    Public BChange As Boolean = False

    ''' <summary>
    ''' Pass-through over _currMdiHostVm with no checks, so the getter returns whatever was last
    ''' assigned.
    ''' </summary>
    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return Me._currMdiHostVm
        End Get
        Set(value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Public Sub New()
        ' Built before InitializeComponent, so the view model receives whatever
        ' _currentRecipientVm holds at construction time.
        Vm = New IrsFormW2GVm(Me._currentRecipientVm)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        BChange = False

        ' Must follow InitializeComponent so that cboWagerType exists before its data source is
        ' set.
        LoadWagerType()
    End Sub

    Private Sub LoadWagerType()
        ' Binds key/value pairs, so the list shows each enum description while SelectedValue
        ' yields the matching key.
        cboWagerType.DataSource = EnumUtil.GetListEnumDescriptions(Of W2GBox3CodesEnum)()
        cboWagerType.DisplayMember = "Value"
        cboWagerType.ValueMember = "Key"
    End Sub

    'Used to return a number based on SDM string format 
    Public Function FormatStringToFormattedNumberString(ByVal numberToFormat As String, ByVal stringFormat As String) As String
        Dim tempDecimalValue As Decimal
        ' Parsing uses the current culture. For example, "1234.5" with format "N2" becomes
        ' "1,234.50" under a culture with comma grouping and dot decimals, while "abc" fails to
        ' parse and is returned unchanged.
        If Decimal.TryParse(numberToFormat, tempDecimalValue) Then
            Return tempDecimalValue.ToString(stringFormat)
        End If
        Return numberToFormat
    End Function

    Public Sub Delete()
        ' The view model deletes first, then both field groups are reset. Disabling the control
        ' and clearing BChange come last, so Changes reports False afterwards.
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

End Class
