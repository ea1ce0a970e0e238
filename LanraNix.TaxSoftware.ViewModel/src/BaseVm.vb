Imports System.Configuration

''' <summary>
''' What every view model shares: the edition's title and the database the views read through
''' the connection string TaxSoftwareConnection.
''' </summary>
Public Class BaseVm
    Public Shared Property SoftwareTitle As String = ""
    ''' <summary>The tax year the forms of this edition are for.</summary>
    Public Shared Property SoftwareTaxYear As Integer = 2019

    Public Shared ReadOnly Property ConnectionString As String
        Get
            Return ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ConnectionString
        End Get
    End Property

    ''' <summary>The database file that ConnectionString names, |DataDirectory| resolved as SQLite does.</summary>
    Public Shared ReadOnly Property DatabasePath As String
        Get
            Dim dataDirectory = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppDomain.CurrentDomain.BaseDirectory)
            Dim source = New SQLiteConnectionStringBuilder(ConnectionString).DataSource
            Return Path.GetFullPath(source.Replace("|DataDirectory|", dataDirectory.TrimEnd("/"c, "\"c) & "/"))
        End Get
    End Property

    ''' <summary>Makes the database from the schema script that ships in Database\ when the file is missing.</summary>
    Public Shared Sub CreateDatabaseIfMissing()
        If File.Exists(DatabasePath) Then Return
        Directory.CreateDirectory(Path.GetDirectoryName(DatabasePath))
        Dim script = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "TaxSoftware.sql"))
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, script)
    End Sub
End Class
