Partial Class MdiHost
    Inherits System.Windows.Forms.Form
#Region "Common Dialog Control 1 - 4"

    Friend WithEvents MainCommonDialogSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MainCommonDialogOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MainCommonDialogPreview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents MainCommonDialogPrint As System.Drawing.Printing.PrintDocument

#End Region
    Public WithEvents MainMenuStrip1 As System.Windows.Forms.MenuStrip
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuData As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuManageFilersAndRecipients As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPayeeErr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FTECalculator As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTaxForm As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuNonEmpForm As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1098 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1098E As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1098T As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSepTax1 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnu1099A As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099B As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099C As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099Cap As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099Div As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099G As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099Int As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099Ltc As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099misc As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099Oid As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099Patr As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099Q As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099R As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099S As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1099Sa As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSepTax2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuW2g As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSepTax3 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnu3921 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu3922 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSepTax4 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnu5498 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu5498Esa As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu5498sa As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSepTax5 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuEmpForms As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuW2 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuW2c As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSepTax6 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuACA As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1095B As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1095C As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuSepTax7 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuTransmittalForms As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1094B As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1094C As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnu1096 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuW3 As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuW3C As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuTaxPrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEfile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEfileAccount As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuElectronicFiling As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEfileProgress As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEfileSite As System.Windows.Forms.ToolStripMenuItem
End Class
