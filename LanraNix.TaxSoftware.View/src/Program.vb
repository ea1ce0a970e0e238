Imports LanraNix.TaxSoftware.ViewModel

''' <summary>The program's start: the database is made on first use, then the main window runs.</summary>
Module Program
    <STAThread>
    Sub Main()
        BaseVm.CreateDatabaseIfMissing()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(My.Forms.MdiHost)
    End Sub
End Module
