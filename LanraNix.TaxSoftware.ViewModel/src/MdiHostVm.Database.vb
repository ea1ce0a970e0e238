''' <summary>
''' The main window's database members: the version the database was last updated to
''' (Setting.TitleVersion) against the program's own.
''' </summary>
Partial Public Class MdiHostVm
    ''' <summary>
    ''' The program's version as the main window builds it ("v" &amp; Major.Minor.Build.Revision). The
    ''' last version IsDifferentVersion was asked about, so DbUpdateVm writes the same text.
    ''' </summary>
    Public Shared Property CurrentVersion As String

    Public Function IsExistedVersion() As Boolean
        Try
            DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, QueryBuilder.IsExistedVersion())
            Return True
        Catch ex As SQLiteException
            Return False
        End Try
    End Function

    Public Sub CreateTitleVersionInSetting()
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.CreateTitleVersionInSetting())
    End Sub

    ''' <summary>
    ''' True when Setting.TitleVersion is not this version. The '19.1.0.1' that
    ''' CreateTitleVersionInSetting writes never equals the "v..." text, so a database that had no
    ''' TitleVersion is always updated once.
    ''' </summary>
    Public Function IsDifferentVersion(ByVal version As String) As Boolean
        CurrentVersion = version
        Dim dt = DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, QueryBuilder.IsExistedVersion()).Tables(0)
        Return dt.Rows.Count = 0 OrElse dt.Rows(0)("TitleVersion").ToString() <> version
    End Function
End Class
