Partial Class IrsForm5498SaUc
    Inherits IrsFormRecipientUc

    Public WithEvents lblAmtMsaContributions As Label
    Public WithEvents txtAmtMsaContributions As TextBox
    Public WithEvents lblAmtTotalContributions As Label
    Public WithEvents txtAmtTotalContributions As TextBox
    Public WithEvents lblAmtNextYearContributions As Label
    Public WithEvents txtAmtNextYearContributions As TextBox
    Public WithEvents lblAmtRollover As Label
    Public WithEvents txtAmtRollover As TextBox
    Public WithEvents lblAmtFairMarket As Label
    Public WithEvents txtAmtFairMarket As TextBox
    Public WithEvents chkIsHsa As CheckBox
    Public WithEvents chkIsArcherMsa As CheckBox
    Public WithEvents chkIsMaMsa As CheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblAmtMsaContributions = New System.Windows.Forms.Label()
        Me.txtAmtMsaContributions = New System.Windows.Forms.TextBox()
        Me.lblAmtTotalContributions = New System.Windows.Forms.Label()
        Me.txtAmtTotalContributions = New System.Windows.Forms.TextBox()
        Me.lblAmtNextYearContributions = New System.Windows.Forms.Label()
        Me.txtAmtNextYearContributions = New System.Windows.Forms.TextBox()
        Me.lblAmtRollover = New System.Windows.Forms.Label()
        Me.txtAmtRollover = New System.Windows.Forms.TextBox()
        Me.lblAmtFairMarket = New System.Windows.Forms.Label()
        Me.txtAmtFairMarket = New System.Windows.Forms.TextBox()
        Me.chkIsHsa = New System.Windows.Forms.CheckBox()
        Me.chkIsArcherMsa = New System.Windows.Forms.CheckBox()
        Me.chkIsMaMsa = New System.Windows.Forms.CheckBox()
        Me.pnlBoxes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAmtMsaContributions
        '
        Me.lblAmtMsaContributions.Location = New System.Drawing.Point(6, 8)
        Me.lblAmtMsaContributions.Name = "lblAmtMsaContributions"
        Me.lblAmtMsaContributions.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtMsaContributions.TabIndex = 0
        Me.lblAmtMsaContributions.Text = "1 Employee or self-employed person's Archer MSA contributions made for the tax year"
        '
        'txtAmtMsaContributions
        '
        Me.txtAmtMsaContributions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtMsaContributions.Location = New System.Drawing.Point(310, 12)
        Me.txtAmtMsaContributions.MaxLength = 16
        Me.txtAmtMsaContributions.Name = "txtAmtMsaContributions"
        Me.txtAmtMsaContributions.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtMsaContributions.TabIndex = 1
        Me.txtAmtMsaContributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtTotalContributions
        '
        Me.lblAmtTotalContributions.Location = New System.Drawing.Point(6, 42)
        Me.lblAmtTotalContributions.Name = "lblAmtTotalContributions"
        Me.lblAmtTotalContributions.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtTotalContributions.TabIndex = 2
        Me.lblAmtTotalContributions.Text = "2 Total contributions made in the tax year"
        '
        'txtAmtTotalContributions
        '
        Me.txtAmtTotalContributions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtTotalContributions.Location = New System.Drawing.Point(310, 46)
        Me.txtAmtTotalContributions.MaxLength = 16
        Me.txtAmtTotalContributions.Name = "txtAmtTotalContributions"
        Me.txtAmtTotalContributions.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtTotalContributions.TabIndex = 3
        Me.txtAmtTotalContributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtNextYearContributions
        '
        Me.lblAmtNextYearContributions.Location = New System.Drawing.Point(6, 76)
        Me.lblAmtNextYearContributions.Name = "lblAmtNextYearContributions"
        Me.lblAmtNextYearContributions.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtNextYearContributions.TabIndex = 4
        Me.lblAmtNextYearContributions.Text = "3 Total HSA or Archer MSA contributions made in the next year for the tax year"
        '
        'txtAmtNextYearContributions
        '
        Me.txtAmtNextYearContributions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtNextYearContributions.Location = New System.Drawing.Point(310, 80)
        Me.txtAmtNextYearContributions.MaxLength = 16
        Me.txtAmtNextYearContributions.Name = "txtAmtNextYearContributions"
        Me.txtAmtNextYearContributions.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtNextYearContributions.TabIndex = 5
        Me.txtAmtNextYearContributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtRollover
        '
        Me.lblAmtRollover.Location = New System.Drawing.Point(6, 110)
        Me.lblAmtRollover.Name = "lblAmtRollover"
        Me.lblAmtRollover.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtRollover.TabIndex = 6
        Me.lblAmtRollover.Text = "4 Rollover contributions"
        '
        'txtAmtRollover
        '
        Me.txtAmtRollover.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtRollover.Location = New System.Drawing.Point(310, 114)
        Me.txtAmtRollover.MaxLength = 16
        Me.txtAmtRollover.Name = "txtAmtRollover"
        Me.txtAmtRollover.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtRollover.TabIndex = 7
        Me.txtAmtRollover.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtFairMarket
        '
        Me.lblAmtFairMarket.Location = New System.Drawing.Point(6, 144)
        Me.lblAmtFairMarket.Name = "lblAmtFairMarket"
        Me.lblAmtFairMarket.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtFairMarket.TabIndex = 8
        Me.lblAmtFairMarket.Text = "5 Fair market value of HSA, Archer MSA, or MA MSA"
        '
        'txtAmtFairMarket
        '
        Me.txtAmtFairMarket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFairMarket.Location = New System.Drawing.Point(310, 148)
        Me.txtAmtFairMarket.MaxLength = 16
        Me.txtAmtFairMarket.Name = "txtAmtFairMarket"
        Me.txtAmtFairMarket.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtFairMarket.TabIndex = 9
        Me.txtAmtFairMarket.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkIsHsa
        '
        Me.chkIsHsa.Location = New System.Drawing.Point(6, 178)
        Me.chkIsHsa.Name = "chkIsHsa"
        Me.chkIsHsa.Size = New System.Drawing.Size(470, 30)
        Me.chkIsHsa.TabIndex = 10
        Me.chkIsHsa.Text = "6 HSA"
        Me.chkIsHsa.UseVisualStyleBackColor = True
        '
        'chkIsArcherMsa
        '
        Me.chkIsArcherMsa.Location = New System.Drawing.Point(6, 212)
        Me.chkIsArcherMsa.Name = "chkIsArcherMsa"
        Me.chkIsArcherMsa.Size = New System.Drawing.Size(470, 30)
        Me.chkIsArcherMsa.TabIndex = 11
        Me.chkIsArcherMsa.Text = "6 Archer MSA"
        Me.chkIsArcherMsa.UseVisualStyleBackColor = True
        '
        'chkIsMaMsa
        '
        Me.chkIsMaMsa.Location = New System.Drawing.Point(6, 246)
        Me.chkIsMaMsa.Name = "chkIsMaMsa"
        Me.chkIsMaMsa.Size = New System.Drawing.Size(470, 30)
        Me.chkIsMaMsa.TabIndex = 12
        Me.chkIsMaMsa.Text = "6 MA MSA"
        Me.chkIsMaMsa.UseVisualStyleBackColor = True
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblAmtMsaContributions)
        Me.pnlBoxes.Controls.Add(Me.txtAmtMsaContributions)
        Me.pnlBoxes.Controls.Add(Me.lblAmtTotalContributions)
        Me.pnlBoxes.Controls.Add(Me.txtAmtTotalContributions)
        Me.pnlBoxes.Controls.Add(Me.lblAmtNextYearContributions)
        Me.pnlBoxes.Controls.Add(Me.txtAmtNextYearContributions)
        Me.pnlBoxes.Controls.Add(Me.lblAmtRollover)
        Me.pnlBoxes.Controls.Add(Me.txtAmtRollover)
        Me.pnlBoxes.Controls.Add(Me.lblAmtFairMarket)
        Me.pnlBoxes.Controls.Add(Me.txtAmtFairMarket)
        Me.pnlBoxes.Controls.Add(Me.chkIsHsa)
        Me.pnlBoxes.Controls.Add(Me.chkIsArcherMsa)
        Me.pnlBoxes.Controls.Add(Me.chkIsMaMsa)
        '
        'IrsForm5498SaUc
        '
        Me.Name = "IrsForm5498SaUc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
