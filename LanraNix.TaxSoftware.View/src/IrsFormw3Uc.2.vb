' Holds the state for this form control: a change flag that callers read through Changes, two
' check-box lists (kinds of payer and kinds of employer) and a view model. SetViewModel drives
' loading. It records the filer and filing keys and clears tax data. It then has the view model
' fetch payer, tax and state records for that filer. Finally it fills the controls from those
' records and enables the control.
Imports LanraNix.TaxSoftware.EfileService.Ste2018
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities.View.WinForms.MyExtensions
Imports LanraNix.TaxSoftware.ViewModel
Partial Public Class IrsFormw3Uc
  Inherits System.Windows.Forms.UserControl

  Public WithEvents Label49 As System.Windows.Forms.Label
  Public WithEvents Label53 As System.Windows.Forms.Label
  Public WithEvents Label51 As System.Windows.Forms.Label
  Public WithEvents Label50 As System.Windows.Forms.Label
  Public WithEvents Label54 As System.Windows.Forms.Label
  Public WithEvents Label56 As System.Windows.Forms.Label
  Public WithEvents Label55 As System.Windows.Forms.Label
  Public WithEvents Label59 As System.Windows.Forms.Label
  Public WithEvents Label24 As System.Windows.Forms.Label
  Public WithEvents Label15 As System.Windows.Forms.Label
  Public WithEvents Label41 As System.Windows.Forms.Label
  Public WithEvents Label16 As System.Windows.Forms.Label
  Public WithEvents Label11 As System.Windows.Forms.Label
  Public WithEvents Label13 As System.Windows.Forms.Label
  Public WithEvents Label12 As System.Windows.Forms.Label
  Public WithEvents Label57 As System.Windows.Forms.Label
  Public WithEvents Label20 As System.Windows.Forms.Label
  Public WithEvents Label46 As System.Windows.Forms.Label
  Public WithEvents Label62 As System.Windows.Forms.Label
  Public WithEvents Label63 As System.Windows.Forms.Label
  Public WithEvents Label64 As System.Windows.Forms.Label
  Public WithEvents Label84 As System.Windows.Forms.Label
  Public WithEvents Label83 As System.Windows.Forms.Label
  Public WithEvents Label81 As System.Windows.Forms.Label
  Public WithEvents Label82 As System.Windows.Forms.Label
  Public WithEvents Label65 As System.Windows.Forms.Label
  Public WithEvents Label78 As System.Windows.Forms.Label
  Public WithEvents Label79 As System.Windows.Forms.Label
  Public WithEvents Label66 As System.Windows.Forms.Label
  Public WithEvents Label77 As System.Windows.Forms.Label
  Public WithEvents Label80 As System.Windows.Forms.Label
  Public WithEvents Label74 As System.Windows.Forms.Label

  ''' <summary>
  ''' Reset to False after InitializeComponent in the constructor; Changes only reports this value,
  ''' so code that edits the form has to set it to True for callers to see pending changes.
  ''' </summary>
  Public BChange As Boolean = False
  ''' <summary>
  ''' ReadOnly fixes only the list reference; check boxes can still be added to or removed from it.
  ''' </summary>
  Private ReadOnly _kindOfPayers As New List(Of CheckBox)
  Private ReadOnly _kindOfEmployers As New List(Of CheckBox)
  Public Property CurrentMdiHostVm As MdiHostVm

  Public Sub New()
    InitializeComponent()
    BChange = False
  End Sub

  Public Function Changes() As Boolean
    If BChange = True Then
      Return True
    Else
      Return False
    End If
  End Function

  ''' <summary>
  ''' The three Retrieve calls run before FillData, FillTaxData and LoadStates, which copy their
  ''' results into the controls, and the control is enabled only after that fill; neither ByRef
  ''' argument is reassigned here, so the caller's variables keep their values.
  ''' </summary>
  Public Sub SetViewModel(ByRef filer As Integer, ByRef notEfileFiling As Integer)
    _filer = filer
    _notEfileFiling = notEfileFiling
    ResetTaxData()

    Vm.RetrievePayerData(filer)
    Vm.RetrieveTaxData(filer, notEfileFiling, "", "")
    Vm.RetrieveTaxStates(filer, notEfileFiling)
    FillData(filer)
    FillTaxData()
    LoadStates()
    Me.Enabled = True
  End Sub


  ''' <summary>
  ''' Built by the field initializer, which runs before the constructor body and so before
  ''' InitializeComponent; it receives whatever _currentRecipientVm holds at that moment.
  ''' </summary>
  Public Vm As IrsFormW3Vm = New IrsFormW3Vm(_currentRecipientVm)


End Class
