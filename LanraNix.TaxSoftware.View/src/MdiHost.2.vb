' Declares the form's menu entries and separators as Public WithEvents fields, so any method of
' this class can bind to their events with a Handles clause, and code outside the class can reach
' them too.
Partial Friend Class MdiHost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning a new item to a WithEvents field moves Handles-bound handlers from the old item to
    ''' the new one, so replace items through these fields.
    ''' </summary>
    Public WithEvents mnuEfileSettings As ToolStripMenuItem
    Public WithEvents mnuBenefit As ToolStripMenuItem
    Public WithEvents mnuReports As ToolStripMenuItem
    Public WithEvents mnuPayerInfo As ToolStripMenuItem
    Public WithEvents mnuMaintenance As ToolStripMenuItem
    Public WithEvents mnuBakRes As ToolStripMenuItem
    ''' <summary>
    ''' The separators share the WithEvents declaration but only divide the menu entries into
    ''' groups.
    ''' </summary>
    Public WithEvents mnuDivider1 As ToolStripSeparator
    Public WithEvents mnuImportLastYear As ToolStripMenuItem
    Public WithEvents mnuImportCurrentYear As ToolStripMenuItem
    Public WithEvents mnuDivider2 As ToolStripSeparator
    Public WithEvents mnuTaxPrinter As ToolStripMenuItem
    Public WithEvents mnuDivider3 As ToolStripSeparator
    Public WithEvents mnuUpdate As ToolStripMenuItem
    Public WithEvents mnuDivider4 As ToolStripSeparator
    Public WithEvents mnuRegister As ToolStripMenuItem
    Public WithEvents mnuHelp As ToolStripMenuItem
    Public WithEvents mnuUserGuide As ToolStripMenuItem
    Public WithEvents mnuTutorial As ToolStripMenuItem
    Public WithEvents mnuVideo As ToolStripMenuItem
    Public WithEvents mnuInstructions As ToolStripMenuItem
    Public WithEvents mnuDeadlines As ToolStripMenuItem
    Public WithEvents mnuRequest As ToolStripMenuItem
    Public WithEvents mnuAboutTaxSoftware As ToolStripMenuItem
End Class
