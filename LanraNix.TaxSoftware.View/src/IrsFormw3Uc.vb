' Declares the designer-managed fields of a partial Windows Forms user control, namely its
' checkboxes, layout panels and private state fields, which the class's other parts share.
Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsFormw3Uc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so methods with a Handles clause on these controls run when the
    ''' controls raise events.
    ''' </summary>
    Friend WithEvents cbIsHshld As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents cbIsThirdPartySickPay As System.Windows.Forms.CheckBox
    Friend WithEvents cbIsStateLocal501c As System.Windows.Forms.CheckBox
    Friend WithEvents cbIsStateLocalNon501c As System.Windows.Forms.CheckBox
    Friend WithEvents cbIs501c As System.Windows.Forms.CheckBox
    Friend WithEvents cbIsNoneApply As System.Windows.Forms.CheckBox
    Friend WithEvents cbIsFederal As System.Windows.Forms.CheckBox
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel38 As Panel
    Friend WithEvents Panel39 As Panel

    ''' <summary>
    ''' Stays Nothing until assigned, like every reference field here.
    ''' </summary>
    Private _currentRecipientVm As RecipientVm

    Private _selectedKindOfPayer As String
    ''' <summary>
    ''' Integer fields start at zero until assigned.
    ''' </summary>
    Private _changeCode As Integer
    Private _filer As Integer
    Private _notEfileFiling As Integer

End Class
