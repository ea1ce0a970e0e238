' Declares the DataList form's on-screen controls and the view-model state it works with: a search
' box and button, two recipient-form grids with their labels, and save, cancel, delete, print and
' new buttons. It also holds the current host view model and the chosen filer and IRS form type.
Imports Microsoft
Imports System.Drawing.Printing
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums

Partial Friend Class DataList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses on this form bind to these controls' events, and reassigning
    ''' a field moves those handlers to the new control.
    ''' </summary>
    Public WithEvents txtCompList As System.Windows.Forms.TextBox
    Public WithEvents lbFilingMethod As System.Windows.Forms.Label
    Public WithEvents txtSearch As System.Windows.Forms.TextBox
    Public WithEvents cmdSearch As System.Windows.Forms.Button
    Public WithEvents dgvRecipFormsNotReadyForFiling As System.Windows.Forms.DataGridView
    Public WithEvents lblEmployees As System.Windows.Forms.Label
    Public WithEvents dgvRecipFormsReadyForFiling As System.Windows.Forms.DataGridView
    Public WithEvents lbReadyToFile As System.Windows.Forms.Label
    Public WithEvents lblCompany As System.Windows.Forms.Label
    Public WithEvents btnResizeDisplaySections As System.Windows.Forms.Button
    Public WithEvents btnSave As System.Windows.Forms.Button
    Public WithEvents CmdCancel As System.Windows.Forms.Button
    Public WithEvents cmdDelete As System.Windows.Forms.Button
    Public WithEvents cmdCompPrint As System.Windows.Forms.Button
    Public WithEvents cmdNew As System.Windows.Forms.Button

    ''' <summary>
    ''' Private, so only code inside this class can reach it.
    ''' </summary>
    Private Property CurrentMdiHostVm As MdiHostVm
    Public Property SelectedFiler As FilerVm
    Public Property SelectedIrsForm As IrsFormType
End Class
