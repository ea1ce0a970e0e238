' Declares the fields of a Windows Forms window that the designer manages: a context menu whose
' items are split into groups by separators, a timer, menu entries and a picture box. It also
' holds a view-model reference, a read-only interval value and a mutex handle. WithEvents fields
' let handlers declared elsewhere in the partial class attach through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class MdiHost
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring a control WithEvents means that assigning a new instance to the field detaches any
    ''' Handles-based handlers from the old instance and attaches them to the new one. Replacing a
    ''' control here at run time therefore keeps its click handlers working, while setting the field
    ''' to Nothing silently disconnects them.
    ''' </summary>
    Friend WithEvents mnuPopup1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItemNonEmp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1098 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1098E As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1098T As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents popup1099A As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099B As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099C As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099Cap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099Div As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099R As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099G As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099Int As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099Ltc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099Misc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099Oid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099Patr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099Q As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099S As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1099Sa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents popupW2g As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents popup3921 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup3922 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents popup5498 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup5498Esa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup5498Sa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemEmp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupW2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupW2c As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemACA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1095B As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1095C As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1094B As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1094C As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popup1096 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupW3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupW3c As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The Windows Forms Timer raises Tick on the UI thread through the message loop. A Tick
    ''' handler can touch these controls directly, but it runs only while the form is pumping
    ''' messages and stops while a long handler blocks that thread.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents mnuMaster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPayerRecipients As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTotals As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDivider5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuUpgradeToXL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAboutEfileAcct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExportPayerList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picQuickHelp As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' This field is Public and not WithEvents, so other code can swap the view model at any time.
    ''' Events it raises cannot be bound with Handles clauses and need AddHandler instead.
    ''' </summary>
    Public CurrMdiHostVm As LanraNix.TaxSoftware.ViewModel.MdiHostVm
    ''' <summary>
    ''' Being ReadOnly, this can be assigned only in its declaration or a constructor. Its Object
    ''' type accepts any value, so readers must cast it before use.
    ''' </summary>
    Private ReadOnly _interval As Object
    ''' <summary>
    ''' A Mutex wraps an operating-system handle. Only the thread that acquired it may release it,
    ''' and the handle stays held until the object is disposed.
    ''' </summary>
    Private _objMutex As System.Threading.Mutex

End Class
