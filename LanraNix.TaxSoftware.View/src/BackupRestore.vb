Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Backs up the database to a folder the user picks and restores it from a backup file
''' (BackupRestoreVm). Opened from Utilities > Backup/Restore and from the exit prompt.
''' </summary>
Public Class BackupRestore

    Private ReadOnly _vm As New BackupRestoreVm

    Private Sub cmdBrowseFolder_Click(sender As Object, e As EventArgs) Handles cmdBrowseFolder.Click
        If dlgFolder.ShowDialog(Me) = DialogResult.OK Then txtBackupFolder.Text = dlgFolder.SelectedPath
    End Sub

    Private Sub cmdBrowseFile_Click(sender As Object, e As EventArgs) Handles cmdBrowseFile.Click
        If dlgOpen.ShowDialog(Me) = DialogResult.OK Then txtRestoreFile.Text = dlgOpen.FileName
    End Sub

    Private Sub cmdBackup_Click(sender As Object, e As EventArgs) Handles cmdBackup.Click
        Try
            ' Backup gets the trimmed folder text and returns the file it wrote; that path then
            ' fills the restore box, so Restore right after a backup uses the new file.
            Dim backupFile = _vm.Backup(txtBackupFolder.Text.Trim())
            txtRestoreFile.Text = backupFile
            MsgBox("Your data was backed up to" & vbCrLf & backupFile, MsgBoxStyle.Information, Text)
        Catch ex As Exception
            MsgBox("Your data could not be backed up." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, Text)
        End Try
    End Sub

    Private Sub cmdRestore_Click(sender As Object, e As EventArgs) Handles cmdRestore.Click
        Try
            ' The path is trimmed both here and for the message, so leading or trailing spaces
            ' reach neither Restore nor the confirmation text.
            _vm.Restore(txtRestoreFile.Text.Trim())
            MsgBox("Your data was restored from" & vbCrLf & txtRestoreFile.Text.Trim(), MsgBoxStyle.Information, Text)
        Catch ex As Exception
            MsgBox("Your data could not be restored." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, Text)
        End Try
    End Sub
End Class
