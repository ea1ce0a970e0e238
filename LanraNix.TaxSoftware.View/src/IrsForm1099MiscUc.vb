' Declares the child controls and the view-model state of a Windows Forms user control: one
' identifier label, many numbered panels and labels, three vertical panels, references to
' MdiHostVm and RecipientVm objects, and three integer fields. Every control field is Friend
' WithEvents, so event handlers can attach through Handles clauses and code in the same assembly
' can reach each control directly. Nothing here creates the controls, so each field stays Nothing
' until something assigns it, and the integers start at zero.
Imports LanraNix.TaxSoftware.ViewModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class IrsForm1099MiscUc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Like every control field here, it is declared WithEvents, so assigning a new instance
    ''' detaches Handles-based handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents lbId As System.Windows.Forms.Label
    ''' <summary>
    ''' Panels are numbered 2 through 26 and are declared out of numeric order. Renaming any of them
    ''' breaks every Handles clause and reference that uses the old name.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' Labels with an underscore suffix, such as Label24_2, are ordinary separate fields. The
    ''' suffix creates no array or grouping, so each one must be referenced by its own name.
    ''' </summary>
    Friend WithEvents Label24_2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label24_12 As System.Windows.Forms.Label
    Friend WithEvents Label24_3 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label24_5 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label24_6 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label24_4 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label24_1 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label24_15 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label24_16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label24_9 As System.Windows.Forms.Label
    Friend WithEvents Label24_11 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label24_17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24_7 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    ''' <summary>
    ''' These are declared in the order 2, 1, 3. Field declaration order has no effect on layout or
    ''' z-order, which depend on how the controls are added to a parent.
    ''' </summary>
    Friend WithEvents PnlVertical2 As System.Windows.Forms.Panel
    Friend WithEvents PnlVertical1 As System.Windows.Forms.Panel
    Friend WithEvents PnlVertical3 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Dim at class level makes this field Private. It holds Nothing until assigned, so any use
    ''' must allow for a null reference.
    ''' </summary>
    Dim _currMdiHostVm As MdiHostVm

    ''' <summary>
    ''' Follows the same rule as the host view-model field above: it is Private and starts as
    ''' Nothing.
    ''' </summary>
    Dim _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' Integer fields start at zero without explicit initialization. This field and _fillNum are
    ''' distinct, so a value stored in one is not reflected in the other.
    ''' </summary>
    Dim _readyFillNum As Integer


    ''' <summary>
    ''' Explicit Private here is equivalent to the Dim declarations above.
    ''' </summary>
    Private _fillNum As Integer
    ''' <summary>
    ''' Starts at zero like the other integers, so reading code cannot tell an unset value from a
    ''' stored zero.
    ''' </summary>
    Private _payerId As Integer
End Class
