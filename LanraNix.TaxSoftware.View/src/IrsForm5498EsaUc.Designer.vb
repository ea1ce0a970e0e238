Partial Class IrsForm5498EsaUc
    Inherits IrsFormRecipientUc

    Public WithEvents lblAmtESA As Label
    Public WithEvents txtAmtESA As TextBox
    Public WithEvents lblAmtRollover As Label
    Public WithEvents txtAmtRollover As TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblAmtESA = New System.Windows.Forms.Label()
        Me.txtAmtESA = New System.Windows.Forms.TextBox()
        Me.lblAmtRollover = New System.Windows.Forms.Label()
        Me.txtAmtRollover = New System.Windows.Forms.TextBox()
        Me.pnlBoxes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAmtESA
        '
        Me.lblAmtESA.Location = New System.Drawing.Point(6, 8)
        Me.lblAmtESA.Name = "lblAmtESA"
        Me.lblAmtESA.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtESA.TabIndex = 0
        Me.lblAmtESA.Text = "1 Coverdell ESA contributions"
        '
        'txtAmtESA
        '
        Me.txtAmtESA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtESA.Location = New System.Drawing.Point(310, 12)
        Me.txtAmtESA.MaxLength = 16
        Me.txtAmtESA.Name = "txtAmtESA"
        Me.txtAmtESA.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtESA.TabIndex = 1
        Me.txtAmtESA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtRollover
        '
        Me.lblAmtRollover.Location = New System.Drawing.Point(6, 42)
        Me.lblAmtRollover.Name = "lblAmtRollover"
        Me.lblAmtRollover.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtRollover.TabIndex = 2
        Me.lblAmtRollover.Text = "2 Rollover contributions"
        '
        'txtAmtRollover
        '
        Me.txtAmtRollover.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtRollover.Location = New System.Drawing.Point(310, 46)
        Me.txtAmtRollover.MaxLength = 16
        Me.txtAmtRollover.Name = "txtAmtRollover"
        Me.txtAmtRollover.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtRollover.TabIndex = 3
        Me.txtAmtRollover.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblAmtESA)
        Me.pnlBoxes.Controls.Add(Me.txtAmtESA)
        Me.pnlBoxes.Controls.Add(Me.lblAmtRollover)
        Me.pnlBoxes.Controls.Add(Me.txtAmtRollover)
        '
        'IrsForm5498EsaUc
        '
        Me.Name = "IrsForm5498EsaUc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
