Imports LanraNix.TaxSoftware.ViewModel

''' <summary>The program's start: the database is made on first use.</summary>
Module Program
    <STAThread>
    Sub Main()
        BaseVm.CreateDatabaseIfMissing()
    End Sub
End Module
