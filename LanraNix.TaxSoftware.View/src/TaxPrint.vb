' Holds the state of a Windows Forms print window: designer controls, Boolean flags for each form
' type, one read-only print view model for each form type, and a native call that changes the
' system default printer. Because the class is declared Partial, any other partial declaration of
' TaxPrint merges with these fields into a single type that shares all of them.
Option Explicit On

Imports System.Security.Permissions
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.Common

''' <summary>
''' Class that extends the TaxPrint form to accomodate printing from either the TaxForms or 1096Forms
''' tables.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents cmdAlign As System.Windows.Forms.Button
    ''' <summary>
    ''' Like cmdAlign, these controls are declared WithEvents, so any handler with a Handles clause
    ''' on one of them is attached automatically whenever the field is assigned.
    ''' </summary>
    Friend WithEvents txtStateId As System.Windows.Forms.TextBox
    Friend WithEvents lblStateCorrect As System.Windows.Forms.Label
    Friend WithEvents lblStateIdCorrect As System.Windows.Forms.Label
    Friend WithEvents lblStateReported As System.Windows.Forms.Label
    Friend WithEvents lblStateIdReported As System.Windows.Forms.Label
    Friend WithEvents btCallView As System.Windows.Forms.Button

#Region "1099 printing by company"
    Private _bList1 As Boolean, _bList2 As Boolean 'used by Button_up/down to accomodate empty arrow lists
#End Region

#Region "Module Level Variables"
    'Module level variables replacing functions
    Dim _intTotal As Integer 'replces lngReturnTotal
    Dim _intCount As Integer 'replaces intCounter
#End Region

#Region "Determining which W-2 tax form to print"
    ''' <summary>
    ''' Boolean fields start out False, so every form-type flag here and in the regions below stays
    ''' off until code sets it.
    ''' </summary>
    Dim _bW2G As Boolean
#End Region

#Region "Determining which 1099 tax form to print"
    Dim _b1098 As Boolean
    Dim _b1098E As Boolean
    Dim _b1098T As Boolean
    Dim _b1099A As Boolean
    Dim _b1099B As Boolean
    Dim _b1099C As Boolean
    Dim _b1099Cap As Boolean
    Dim _b1099Div As Boolean
    Dim _b1099G As Boolean
    Dim _b1099Int As Boolean
    Dim _b1099Ltc As Boolean
    Dim _b1099Misc As Boolean
    Dim _b1099Msa As Boolean
    Dim _b1099Oid As Boolean
    Dim _b1099Patr As Boolean
    Dim _b1099Q As Boolean
    Dim _b1099R As Boolean
    Dim _b1099S As Boolean

#End Region

#Region "Determining which 5498 tax form to print"
    Dim _b3921 As Boolean
    Dim _b3922 As Boolean
    Dim _b5498 As Boolean
    Dim _b5498Esa As Boolean
    Dim _b5498Msa As Boolean
#End Region

    ''' <summary>
    ''' ReadOnly fields can be assigned only in a constructor or an initializer, so the host view
    ''' model and the form type are fixed for the form's lifetime, while _taxFormTable and
    ''' _currFilerVm can still be reassigned.
    ''' </summary>
    Private ReadOnly _currMdiHostVm As MdiHostVm
    Private ReadOnly _formType As String
    Private _taxFormTable As String
    Private _currFilerVm As FilerVm

    ''' <summary>
    ''' Each view model reference is set once, at construction; ReadOnly fixes only the reference,
    ''' so the objects can still change state through their own members.
    ''' </summary>
    Private ReadOnly _vm1098 As PrintTax1098
    Private ReadOnly _vm1098E As PrintTax1098E
    Private ReadOnly _vm1098T As PrintTax1098T
    Private ReadOnly _vm1099A As PrintTax1099A
    Private ReadOnly _vm1099B As PrintTax1099B
    Private ReadOnly _vm1099C As PrintTax1099C
    Private ReadOnly _vm1099Cap As PrintTax1099Cap
    Private ReadOnly _vm1099Div As PrintTax1099Div
    Private ReadOnly _vm1099G As PrintTax1099G
    Private ReadOnly _vm1099Int As PrintTax1099Int
    Private ReadOnly _vm1099Ltc As PrintTax1099Ltc
    Private ReadOnly _vm1099Misc As PrintTax1099Misc
    Private ReadOnly _vm1099OId As PrintTax1099Oid
    Private ReadOnly _vm1099Patr As PrintTax1099Patr
    Private ReadOnly _vm1099Q As PrintTax1099Q
    Private ReadOnly _vm1099R As PrintTax1099R
    Private ReadOnly _vm1099S As PrintTax1099S
    Private ReadOnly _vm1099Sa As PrintTax1099Sa
    Private ReadOnly _vmW2G As PrintTaxW2G
    Private ReadOnly _vm3921 As PrintTax3921
    Private ReadOnly _vm3922 As PrintTax3922
    Private ReadOnly _vm5498 As PrintTax5498
    Private ReadOnly _vm5498Esa As PrintTax5498Esa
    Private ReadOnly _vm5498Sa As PrintTax5498Sa
    Private ReadOnly _vm1096 As PrintTax1096
    Private ReadOnly _vmw2 As PrintTaxW2
    Private ReadOnly _vmw3 As PrintTaxW3
    Private ReadOnly _vmw2C As PrintTaxW2C
    Private ReadOnly _vmw3C As PrintTaxW3C
    Private ReadOnly _vm1095B As PrintTax1095B
    Private ReadOnly _vm1095C As PrintTax1095C
    Private ReadOnly _vm1094B As PrintTax1094B
    Private ReadOnly _vm1094C As PrintTax1094C
    Private ReadOnly _vm As PrintTaxForms

    Private ReadOnly _testPrint As PopupMessageVm

    Private _changeflag As Boolean
    ''' <summary>
    ''' As Private constants, these strings are substituted at compile time and cannot change at run
    ''' time.
    ''' </summary>
    Private Const SortingText As String = "TIN"
    Private Const DefaultState As String = "X"
    Private Const Corrected1096Frame As String = "1096 Corrected Info"

    ''' <summary>
    ''' Declares the Win32 SetDefaultPrinter function in winspool.drv, which changes the current
    ''' user's default printer. CharSet Auto resolves to the Unicode entry point on Windows NT
    ''' systems. VBByRefStr passes the VB string by reference, and SetLastError lets
    ''' Marshal.GetLastWin32Error report the cause when the call returns False.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("winspool.drv", EntryPoint:="SetDefaultPrinter", CharSet:=System.Runtime.InteropServices.CharSet.Auto, SetLastError:=True)> _
    Public Shared Function SetDefaultPrinter(<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VBByRefStr)> ByRef pszPrinter As String) As Boolean
    End Function

End Class
