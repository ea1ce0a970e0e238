<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RollOverMsg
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
        Me.picEfileMsg = New System.Windows.Forms.Panel()
        Me.lblEfileMsg = New System.Windows.Forms.Label()
        Me.pnlEfileACAmsg = New System.Windows.Forms.Panel()
        Me.lblEfileACAmsg = New System.Windows.Forms.Label()
        Me.picTestPrint = New System.Windows.Forms.Panel()
        Me.lblTestPrint = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.picEfileMsg.SuspendLayout()
        Me.pnlEfileACAmsg.SuspendLayout()
        Me.picTestPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'picEfileMsg
        '
        Me.picEfileMsg.Controls.Add(Me.lblEfileMsg)
        Me.picEfileMsg.Location = New System.Drawing.Point(2, 2)
        Me.picEfileMsg.Name = "picEfileMsg"
        Me.picEfileMsg.Size = New System.Drawing.Size(440, 170)
        Me.picEfileMsg.TabIndex = 0
        '
        'lblEfileMsg
        '
        Me.lblEfileMsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEfileMsg.Name = "lblEfileMsg"
        Me.lblEfileMsg.TabIndex = 0
        Me.lblEfileMsg.Text = "Your data has been rolled over from last year. E-file your forms with the IRS: " &
            "no forms to order, no postage, and an acknowledgment when the IRS accepts them."
        '
        'pnlEfileACAmsg
        '
        Me.pnlEfileACAmsg.Controls.Add(Me.lblEfileACAmsg)
        Me.pnlEfileACAmsg.Location = New System.Drawing.Point(2, 2)
        Me.pnlEfileACAmsg.Name = "pnlEfileACAmsg"
        Me.pnlEfileACAmsg.Size = New System.Drawing.Size(440, 170)
        Me.pnlEfileACAmsg.TabIndex = 1
        Me.pnlEfileACAmsg.Visible = False
        '
        'lblEfileACAmsg
        '
        Me.lblEfileACAmsg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEfileACAmsg.Name = "lblEfileACAmsg"
        Me.lblEfileACAmsg.TabIndex = 0
        Me.lblEfileACAmsg.Text = "Filers of 250 or more Forms 1095 must e-file them with the IRS (the AIR system)."
        '
        'picTestPrint
        '
        Me.picTestPrint.Controls.Add(Me.lblTestPrint)
        Me.picTestPrint.Location = New System.Drawing.Point(2, 2)
        Me.picTestPrint.Name = "picTestPrint"
        Me.picTestPrint.Size = New System.Drawing.Size(440, 170)
        Me.picTestPrint.TabIndex = 2
        Me.picTestPrint.Visible = False
        '
        'lblTestPrint
        '
        Me.lblTestPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTestPrint.Name = "lblTestPrint"
        Me.lblTestPrint.TabIndex = 0
        Me.lblTestPrint.Text = "Before printing on preprinted forms, print one form on plain paper, lay it over " &
            "a preprinted form against the light and see whether the entries sit in their boxes. " &
            "If they do not, move them with Line (up/down), Column (left/right) and 2nd Form Align, " &
            "click Save Alignment and test again."
        '
        'cmdOK
        '
        Me.cmdOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.cmdOK.Location = New System.Drawing.Point(262, 180)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(85, 26)
        Me.cmdOK.TabIndex = 3
        Me.cmdOK.Text = "OK"
        '
        'cmdClose
        '
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Location = New System.Drawing.Point(355, 180)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(85, 26)
        Me.cmdClose.TabIndex = 4
        Me.cmdClose.Text = "Cancel"
        '
        'RollOverMsg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 214)
        Me.Controls.Add(Me.picEfileMsg)
        Me.Controls.Add(Me.pnlEfileACAmsg)
        Me.Controls.Add(Me.picTestPrint)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "RollOverMsg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Message"
        Me.picEfileMsg.ResumeLayout(False)
        Me.pnlEfileACAmsg.ResumeLayout(False)
        Me.picTestPrint.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picEfileMsg As System.Windows.Forms.Panel
    Friend WithEvents lblEfileMsg As System.Windows.Forms.Label
    Friend WithEvents pnlEfileACAmsg As System.Windows.Forms.Panel
    Friend WithEvents lblEfileACAmsg As System.Windows.Forms.Label
    Friend WithEvents picTestPrint As System.Windows.Forms.Panel
    Friend WithEvents lblTestPrint As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
End Class
