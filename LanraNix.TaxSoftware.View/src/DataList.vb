' Partial form class that declares the child controls, selection state and one pre-built instance
' of each IRS form user control for a data-list window. The constructor runs InitializeComponent,
' and the field initializers have already created every form control by then. The public fields
' let other code read or set the chosen filer, recipient name and column positions. Dispose
' releases the component container before handing off to the base form.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

Imports System.Windows.Forms
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.Utilities

Imports System.ServiceModel
Imports LanraNix.TaxSoftware.EfileService

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataList
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents Panel1 As Panel
    Friend WithEvents splitcontainerMain As SplitContainer
    Friend WithEvents gbxRecipients As GroupBox
    Friend WithEvents cbGetEfile As ComboBox
    Friend WithEvents pnlRecipientSearch As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents pnlCount1 As Label
    Friend WithEvents RecipientId As DataGridViewTextBoxColumn
    Friend WithEvents colRecipFrmNotReadyTIN As DataGridViewTextBoxColumn
    Friend WithEvents colRecipFrmNotReadyFname As DataGridViewTextBoxColumn
    Friend WithEvents colRecipFrmNotReadyLname As DataGridViewTextBoxColumn
    Friend WithEvents colRecipFrmNotReadyCname As DataGridViewTextBoxColumn
    Friend WithEvents RecipId As DataGridViewTextBoxColumn
    Friend WithEvents pnlCount2 As Label
    Friend WithEvents Id As DataGridViewTextBoxColumn
    Friend WithEvents RecipientTIN As DataGridViewTextBoxColumn
    Friend WithEvents RecipientFirstName As DataGridViewTextBoxColumn
    Friend WithEvents RecipientLastName As DataGridViewTextBoxColumn
    Friend WithEvents RecipientCompanyName As DataGridViewTextBoxColumn
    Friend WithEvents ClientId As DataGridViewTextBoxColumn
    Friend WithEvents cboCompany As ComboBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents tabIrsForm1099misc As TabPage
    Friend WithEvents TaxIdAndEntityName As DataGridViewTextBoxColumn

    ''' <summary>
    ''' ReadOnly means this can only be assigned in a constructor or its own declaration.
    ''' </summary>
    Private ReadOnly _vm As DataListVm

    ''' <summary>
    ''' Dim on a class field makes it Private; these start at 0 and Nothing until something assigns
    ''' them.
    ''' </summary>
    Dim _selectedRecipientId As Integer
    Dim _selectedtransId As String
    ''' <summary>
    ''' CA File AA006451 - Made the currentFiler to public scope
    ''' </summary>
    ''' <remarks></remarks>
    Public CurrentFilerId As Integer
    ''' <summary>
    ''' Public fields rather than properties, so any caller can read or overwrite them directly with
    ''' no change notification.
    ''' </summary>
    Public SelectedRecipName As String
    ''' <summary>
    ''' Index and name pairs for a top column and a current column; the index defaults to 0 and the
    ''' name to Nothing.
    ''' </summary>
    Public TopColIndex As Integer
    Public TopColName As String
    Public ColIndex As Integer
    Public ColName As String

    Private Const SelectPayer As String = "Select Payer"

    ''' <summary>
    ''' ReadOnly fixes which list the field points to, but the six entries can still be changed
    ''' through Add or Remove.
    ''' </summary>
    Private ReadOnly _listOfSpecialIrsForms As New List(Of IrsFormType) From
            {
                IrsFormType._1098,
                IrsFormType._1099misc,
                IrsFormType._1099r,
                IrsFormType._W2,
                IrsFormType._W2c,
                IrsFormType._W3C
            }


    ''' <summary>
    ''' Typed As Object, so every member call on these two is late-bound and only checked at run
    ''' time.
    ''' </summary>
    Public UcIrsFormW2 As Object = New IrsFormw2Uc()
    Public UcIrsFormW3 As Object = New IrsFormw3Uc()
    ''' <summary>
    ''' With no As clause a field is typed Object, so, like the two above, each of these is
    ''' late-bound. Every instance is built when the form is constructed, before the constructor
    ''' body runs.
    ''' </summary>
    Public IrsForm1098Uc1 = New IrsForm1098Uc()
    Public IrsForm1098Euc1 = New IrsForm1098Euc()
    Public IrsForm1098Tuc1 = New IrsForm1098Tuc()
    Public IrsForm1099Auc1 = New IrsForm1099Auc()
    Public IrsForm1099Buc1 = New IrsForm1099Buc()
    Public IrsForm1099Cuc1 = New IrsForm1099Cuc()
    Public IrsForm1099CapUc1 = New IrsForm1099CapUc()
    Public IrsForm1099DivUc1 = New IrsForm1099DivUc()
    Public IrsForm1099Guc1 = New IrsForm1099GUc()
    Public IrsForm1099IntUc1 = New IrsForm1099IntUc()
    Public IrsForm1099LtcUc1 = New IrsForm1099LtcUc()
    Public IrsForm1099MiscUc1 = New IrsForm1099MiscUc()
    Public IrsForm1099OidUc1 = New IrsForm1099OidUc()
    Public IrsForm1099PatrUc1 = New IrsForm1099PatrUc()
    Public IrsForm1099Quc1 = New IrsForm1099Quc()
    Public IrsForm1099Ruc1 = New IrsForm1099Ruc()
    Public IrsForm1099Suc1 = New IrsForm1099Suc()
    Public IrsForm1099SaUc1 = New IrsForm1099SaUc()
    Public IrsForm3921Uc1 = New IrsForm3921Uc()
    Public IrsForm3922Uc1 = New IrsForm3922Uc()
    Public IrsForm5498Uc1 = New IrsForm5498Uc()
    Public IrsForm5498EsaUc1 = New IrsForm5498EsaUc()
    Public IrsForm5498SaUc1 = New IrsForm5498SaUc()

    ''' <summary>
    ''' Second group, also created eagerly with each new form, whether or not it is ever shown.
    ''' </summary>
    Public IrsFormW2GUc1 = New IrsFormW2GUc()
    Public IrsForm1096Uc1 = New IrsForm1096Uc()
    Public IrsFormW2Cuc1 = New IrsFormW2CUc()
    Public IrsFormW3Cuc1 = New IrsFormW3CUc()
    Public IrsForm1095Buc1 = New IrsForm1095Buc()
    Public IrsForm1095Cuc1 = New IrsForm1095Cuc()
    Public IrsForm1094Bvb1 = New IrsForm1094Bvb()
    Public IrsForm1094Cuc1 = New IrsForm1094Cuc()

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, so managed components are left alone
        ' during finalization; components stays Nothing when no container was created.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases so the base form still releases its own handle and child controls.
        MyBase.Dispose(Disposing)
    End Sub

End Class
