' Designer-generated part of a Windows Forms user control that releases its component container on
' disposal and declares its panels, a checkbox, and per-instance state fields.
Imports LanraNix.TaxSoftware.EfileService
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsForm1099PatrUc
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is skipped when it is Nothing, and when disposing is False, as on a
            ' finalizer call.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base class dispose run even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls' events.
    ''' </summary>
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel15 As Panel
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Panel28 As Panel
    Friend WithEvents Panel26 As Panel
    Friend WithEvents chkIsSecondTaxIdNotice As CheckBox

    ''' <summary>
    ''' Dim at class level makes these fields Private to this partial class.
    ''' </summary>
    Dim _currMdiHostVm As MdiHostVm
    Dim _currentRecipientVm As RecipientVm

    Dim _readyFillNum As Integer
    Dim _fillNum As Integer
    Dim _payerId As Integer

End Class
