' Declares part of a designer-generated user control: a set of check boxes, most paired with a
' panel, plus fields for the current MDI host and recipient view models, a form name string and an
' integer code.
Imports LanraNix.TaxSoftware.ViewModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsForm1096Uc
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These fields are declared WithEvents, so methods in any part of this partial class can
    ''' handle the controls' events with Handles clauses, and Friend lets other code in the same
    ''' assembly reach them.
    ''' </summary>
    Friend WithEvents IrsFormData5498Esa As System.Windows.Forms.CheckBox
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents IrsFormData5498QA As System.Windows.Forms.CheckBox
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents IrsFormData5498Sa As System.Windows.Forms.CheckBox
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents IrsFormData1099QA As System.Windows.Forms.CheckBox
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents IrsFormData1099Q As System.Windows.Forms.CheckBox
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents IrsFormData1099Patr As System.Windows.Forms.CheckBox
    Friend WithEvents Panel58 As System.Windows.Forms.Panel
    Friend WithEvents IrsFormData1099Oid As System.Windows.Forms.CheckBox
    Friend WithEvents Panel59 As System.Windows.Forms.Panel
    Friend WithEvents IrsFormData1099Misc As System.Windows.Forms.CheckBox
    Friend WithEvents Panel60 As System.Windows.Forms.Panel
    Friend WithEvents IrsFormData1099Ltc As System.Windows.Forms.CheckBox
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents IrsFormData1099A As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Two panels are declared together here with no check box between them, unlike the check box
    ''' and panel pairs around them.
    ''' </summary>
    Friend WithEvents Panel63 As System.Windows.Forms.Panel
    Friend WithEvents Panel64 As System.Windows.Forms.Panel
    Friend WithEvents IrsFormData1098F As System.Windows.Forms.CheckBox
    Friend WithEvents Panel61 As System.Windows.Forms.Panel
    Friend WithEvents IrsFormData1099SB As System.Windows.Forms.CheckBox
    Friend WithEvents Panel62 As System.Windows.Forms.Panel
    Friend WithEvents IrsFormData1099LS As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Both view model fields start as Nothing, so code that reads them must allow for that.
    ''' </summary>
    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' Despite its name, this is a public field, not a method, and it starts as Nothing.
    ''' </summary>
    Public GetFormName As String
    ''' <summary>
    ''' As an Integer field with no initializer, it starts at zero.
    ''' </summary>
    Private _changeCode As Integer

End Class
