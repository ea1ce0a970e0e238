<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BackupRestore
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.fraBackup = New System.Windows.Forms.GroupBox()
        Me.txtBackupFolder = New System.Windows.Forms.TextBox()
        Me.cmdBrowseFolder = New System.Windows.Forms.Button()
        Me.cmdBackup = New System.Windows.Forms.Button()
        Me.fraRestore = New System.Windows.Forms.GroupBox()
        Me.txtRestoreFile = New System.Windows.Forms.TextBox()
        Me.cmdBrowseFile = New System.Windows.Forms.Button()
        Me.cmdRestore = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.dlgFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.fraBackup.SuspendLayout()
        Me.fraRestore.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraBackup
        '
        Me.fraBackup.Controls.Add(Me.txtBackupFolder)
        Me.fraBackup.Controls.Add(Me.cmdBrowseFolder)
        Me.fraBackup.Controls.Add(Me.cmdBackup)
        Me.fraBackup.Location = New System.Drawing.Point(12, 12)
        Me.fraBackup.Name = "fraBackup"
        Me.fraBackup.Size = New System.Drawing.Size(460, 84)
        Me.fraBackup.TabIndex = 0
        Me.fraBackup.TabStop = False
        Me.fraBackup.Text = "Back up your data to this folder"
        '
        'txtBackupFolder
        '
        Me.txtBackupFolder.Location = New System.Drawing.Point(10, 22)
        Me.txtBackupFolder.Name = "txtBackupFolder"
        Me.txtBackupFolder.Size = New System.Drawing.Size(359, 20)
        Me.txtBackupFolder.TabIndex = 0
        '
        'cmdBrowseFolder
        '
        Me.cmdBrowseFolder.Location = New System.Drawing.Point(375, 20)
        Me.cmdBrowseFolder.Name = "cmdBrowseFolder"
        Me.cmdBrowseFolder.Size = New System.Drawing.Size(75, 24)
        Me.cmdBrowseFolder.TabIndex = 1
        Me.cmdBrowseFolder.Text = "Browse..."
        '
        'cmdBackup
        '
        Me.cmdBackup.Location = New System.Drawing.Point(375, 50)
        Me.cmdBackup.Name = "cmdBackup"
        Me.cmdBackup.Size = New System.Drawing.Size(75, 25)
        Me.cmdBackup.TabIndex = 2
        Me.cmdBackup.Text = "Back Up"
        '
        'fraRestore
        '
        Me.fraRestore.Controls.Add(Me.txtRestoreFile)
        Me.fraRestore.Controls.Add(Me.cmdBrowseFile)
        Me.fraRestore.Controls.Add(Me.cmdRestore)
        Me.fraRestore.Location = New System.Drawing.Point(12, 104)
        Me.fraRestore.Name = "fraRestore"
        Me.fraRestore.Size = New System.Drawing.Size(460, 84)
        Me.fraRestore.TabIndex = 1
        Me.fraRestore.TabStop = False
        Me.fraRestore.Text = "Restore your data from this backup file"
        '
        'txtRestoreFile
        '
        Me.txtRestoreFile.Location = New System.Drawing.Point(10, 22)
        Me.txtRestoreFile.Name = "txtRestoreFile"
        Me.txtRestoreFile.Size = New System.Drawing.Size(359, 20)
        Me.txtRestoreFile.TabIndex = 0
        '
        'cmdBrowseFile
        '
        Me.cmdBrowseFile.Location = New System.Drawing.Point(375, 20)
        Me.cmdBrowseFile.Name = "cmdBrowseFile"
        Me.cmdBrowseFile.Size = New System.Drawing.Size(75, 24)
        Me.cmdBrowseFile.TabIndex = 1
        Me.cmdBrowseFile.Text = "Browse..."
        '
        'cmdRestore
        '
        Me.cmdRestore.Location = New System.Drawing.Point(375, 50)
        Me.cmdRestore.Name = "cmdRestore"
        Me.cmdRestore.Size = New System.Drawing.Size(75, 25)
        Me.cmdRestore.TabIndex = 2
        Me.cmdRestore.Text = "Restore"
        '
        'cmdClose
        '
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Location = New System.Drawing.Point(397, 196)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 25)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "Close"
        '
        'dlgOpen
        '
        Me.dlgOpen.Filter = "Backup files (*.db)|*.db|All files (*.*)|*.*"
        Me.dlgOpen.Title = "Backup File"
        '
        'BackupRestore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdClose
        Me.ClientSize = New System.Drawing.Size(484, 233)
        Me.Controls.Add(Me.fraBackup)
        Me.Controls.Add(Me.fraRestore)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BackupRestore"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Backup/Restore Database"
        Me.fraBackup.ResumeLayout(False)
        Me.fraBackup.PerformLayout()
        Me.fraRestore.ResumeLayout(False)
        Me.fraRestore.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fraBackup As GroupBox
    Friend WithEvents txtBackupFolder As TextBox
    Friend WithEvents cmdBrowseFolder As Button
    Friend WithEvents cmdBackup As Button
    Friend WithEvents fraRestore As GroupBox
    Friend WithEvents txtRestoreFile As TextBox
    Friend WithEvents cmdBrowseFile As Button
    Friend WithEvents cmdRestore As Button
    Friend WithEvents cmdClose As Button
    Friend WithEvents dlgFolder As FolderBrowserDialog
    Friend WithEvents dlgOpen As OpenFileDialog
End Class
