Imports System.IO

' |DataDirectory| is one setting for the whole process, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test its own database: the program's connection string resolves |DataDirectory|
''' to a new temporary folder, and the database is made there from the shipped schema.
''' </summary>
Public Class TestDatabase
    Implements IDisposable

    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "lnx-test-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        BaseVm.CreateDatabaseIfMissing()
    End Sub

    Public Function Query(ByVal sql As String) As DataTable
        Return DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, sql).Tables(0)
    End Function

    Public Sub Execute(ByVal sql As String)
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, sql)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        System.Data.SQLite.SQLiteConnection.ClearAllPools()
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
