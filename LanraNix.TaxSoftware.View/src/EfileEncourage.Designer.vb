<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EfileEncourage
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
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.cmdEfile = New System.Windows.Forms.Button()
        Me.cmdContinue = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(12, 12)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(400, 80)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.Text = "Copy A is filed with the IRS. Instead of printing it on the red preprinted form, " &
            "you can e-file these forms: no Copy A, no Form 1096 or W-3 to mail, and an acknowledgment " &
            "when the IRS accepts them. Would you rather e-file them?"
        '
        'cmdEfile
        '
        Me.cmdEfile.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdEfile.Location = New System.Drawing.Point(170, 100)
        Me.cmdEfile.Name = "cmdEfile"
        Me.cmdEfile.Size = New System.Drawing.Size(115, 26)
        Me.cmdEfile.TabIndex = 1
        Me.cmdEfile.Text = "I will e-file"
        '
        'cmdContinue
        '
        Me.cmdContinue.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdContinue.Location = New System.Drawing.Point(295, 100)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.Size = New System.Drawing.Size(115, 26)
        Me.cmdContinue.TabIndex = 2
        Me.cmdContinue.Text = "Continue to print"
        '
        'EfileEncourage
        '
        Me.AcceptButton = Me.cmdEfile
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdContinue
        Me.ClientSize = New System.Drawing.Size(424, 138)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.cmdEfile)
        Me.Controls.Add(Me.cmdContinue)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EfileEncourage"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "E-file Copy A"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents cmdEfile As System.Windows.Forms.Button
    Friend WithEvents cmdContinue As System.Windows.Forms.Button
End Class
