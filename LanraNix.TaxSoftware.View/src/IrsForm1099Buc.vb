' Declares a Windows Forms user control's panels, check boxes and date picker, plus private fields
' for MDI host and recipient view models and four integers.
Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1099Buc
    Inherits System.Windows.Forms.UserControl

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to each control's events, rebinding them when the
    ''' field is reassigned.
    ''' </summary>
    Friend WithEvents Panel28 As Panel
    Friend WithEvents Panel29 As Panel
    Friend WithEvents chkIsFATCA As CheckBox
    Friend WithEvents Panel30 As Panel
    Friend WithEvents Panel31 As Panel
    Friend WithEvents Panel32 As Panel
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents Panel33 As Panel
    Friend WithEvents Panel27 As Panel
    Friend WithEvents chkIsSecondTaxIdNoted As CheckBox
    Friend WithEvents chkIsQOF As CheckBox
    Friend WithEvents chkIsCollectibles As CheckBox
    Friend WithEvents chkIsIrsReported As CheckBox

#Region "fields"
    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' These Integer fields start at zero until assigned.
    ''' </summary>
    Private _changeCode As Integer
    Private _readyFillNum As Integer
    Private _fillNum As Integer
    Private _payerId As Integer
#End Region

End Class
