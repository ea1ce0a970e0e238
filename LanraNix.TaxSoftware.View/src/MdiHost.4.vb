Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' The main window's constructor and the members its other parts call: the start handlers are
''' joined here, and AddEventHandlers joins the menu items of the start (registration, backup and
''' prior-year import).
''' </summary>
Partial Class MdiHost

    Public Sub New()
        InitializeComponent()
        CurrMdiHostVm = New MdiHostVm()
        AddHandler Load, AddressOf frmMain_Load
        AddHandler FormClosing, AddressOf frmMain_FormClosing
        AddHandler SizeChanged, AddressOf frmMain_SizeChanged
    End Sub

    ''' <summary>Closes the open windows inside the main window; one with unsaved data may stay open.</summary>
    Public Sub CloseForms()
        For Each child As Form In Me.MdiChildren
            child.Close()
        Next
    End Sub

    Private Sub AddEventHandlers()
        AddHandler mnuBakRes.Click, AddressOf mnuBakRes_Click
        AddHandler mnuImportLastYear.Click, AddressOf mnuImportLastYear_Click
        AddHandler mnuRegister.Click, AddressOf mnuRegister_Click
    End Sub

    Private Sub CleanUpTempFolder()
        CurrMdiHostVm.CleanUpTempFolder()
    End Sub

    Private Function GetDefaultPrinterName() As String
        Return New Printing.PrinterSettings().PrinterName
    End Function

    Private Function IsDataListOpen() As Boolean
        Return Me.MdiChildren.Any(Function(child) child.Name.ToLower().Contains("datalist"))
    End Function

    Private Sub mnuBakRes_Click(sender As Object, e As EventArgs)
        CloseForms()
        If IsDataListOpen() Then Exit Sub
        CurrMdiHostVm.BExit = False
        Dim backupForm = New BackupRestore()
        backupForm.ShowDialog()
    End Sub

    Private Sub mnuImportLastYear_Click(sender As Object, e As EventArgs)
        CloseForms()
        If IsDataListOpen() Then Exit Sub
        Dim strPreviousYearPath = New RolloverDataVm().CheckLastYearDataImport()
        Dim rolloverDataForm As RollOverData = New RollOverData
        rolloverDataForm.txtPath.Text = If(strPreviousYearPath = "NoAction", "", strPreviousYearPath)
        rolloverDataForm.ShowDialog()
    End Sub

    Private Sub mnuRegister_Click(sender As Object, e As EventArgs)
        Dim registrationForm As FrmRegistration = New FrmRegistration
        registrationForm.ShowDialog()
    End Sub
End Class
