''' <summary>Backs up the database file to a folder and restores it from a backup file.</summary>
Public Class BackupRestoreVm
    Inherits BaseVm

    ''' <summary>Copies the database into folder under a dated name and returns the backup's path.</summary>
    Public Function Backup(ByVal folder As String) As String
        If String.IsNullOrWhiteSpace(folder) OrElse Not Directory.Exists(folder) Then
            Throw New DirectoryNotFoundException("The backup folder was not found: " & folder)
        End If
        Dim target = Path.Combine(folder, Path.GetFileNameWithoutExtension(DatabasePath) & "_" & Date.Now.ToString("yyyyMMdd_HHmmss") & Path.GetExtension(DatabasePath))
        SQLiteConnection.ClearAllPools()
        File.Copy(DatabasePath, target, True)
        Return target
    End Function

    ''' <summary>Replaces the database with backupFile, once it is seen to be one of this program's databases.</summary>
    Public Sub Restore(ByVal backupFile As String)
        If Not File.Exists(backupFile) Then Throw New FileNotFoundException("The backup file was not found.", backupFile)
        Dim check = New SQLiteConnectionStringBuilder With {.DataSource = backupFile, .ReadOnly = True, .FailIfMissing = True}
        Try
            Using conn As New SQLiteConnection(check.ConnectionString)
                conn.Open()
                Using cmd As New SQLiteCommand("SELECT (SELECT COUNT(*) FROM Setting) + (SELECT COUNT(*) FROM Preparer);", conn)
                    cmd.ExecuteScalar()
                End Using
            End Using
        Catch ex As SQLiteException
            Throw New InvalidDataException("The file is not a backup of this program's data: " & backupFile, ex)
        End Try
        SQLiteConnection.ClearAllPools()
        File.Copy(backupFile, DatabasePath, True)
    End Sub
End Class
