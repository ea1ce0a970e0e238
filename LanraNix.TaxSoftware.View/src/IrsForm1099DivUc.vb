' Designer-side partial of a Windows Forms user control that holds two panels, private view-model
' references, two integer fill counters and a payer id, and overrides Dispose so the designer's
' component container is released before the base control cleans up.
Imports LanraNix.TaxSoftware.BaseForms
Imports LanraNix.TaxSoftware.Support
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.ValueObjects
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities.View.Masking


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class IrsForm1099DivUc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel

#Region "Private field declarations"

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    Private _readyFillNum As Integer
    Private _fillNum As Integer
    Private _payerId As Integer

#End Region

#Region "Public property declarations"

#End Region

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure base disposal still runs even if disposing the container throws.
        Try
            ' The container is released only on an explicit Dispose call, not from the finalizer
            ' path, and only when the designer actually created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
