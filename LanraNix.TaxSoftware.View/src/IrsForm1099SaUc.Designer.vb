Partial Class IrsForm1099SaUc
    Inherits IrsFormRecipientUc

    Public WithEvents lblAmtGrossDistribution As Label
    Public WithEvents txtAmtGrossDistribution As TextBox
    Public WithEvents lblAmtEarnings As Label
    Public WithEvents txtAmtEarnings As TextBox
    Public WithEvents lblDistributionCode As Label
    Public WithEvents txtDistributionCode As TextBox
    Public WithEvents lblAmtFairMarket As Label
    Public WithEvents txtAmtFairMarket As TextBox
    Public WithEvents chkIsHsa As CheckBox
    Public WithEvents chkIsArcherMsa As CheckBox
    Public WithEvents chkIsMaMsa As CheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblAmtGrossDistribution = New System.Windows.Forms.Label()
        Me.txtAmtGrossDistribution = New System.Windows.Forms.TextBox()
        Me.lblAmtEarnings = New System.Windows.Forms.Label()
        Me.txtAmtEarnings = New System.Windows.Forms.TextBox()
        Me.lblDistributionCode = New System.Windows.Forms.Label()
        Me.txtDistributionCode = New System.Windows.Forms.TextBox()
        Me.lblAmtFairMarket = New System.Windows.Forms.Label()
        Me.txtAmtFairMarket = New System.Windows.Forms.TextBox()
        Me.chkIsHsa = New System.Windows.Forms.CheckBox()
        Me.chkIsArcherMsa = New System.Windows.Forms.CheckBox()
        Me.chkIsMaMsa = New System.Windows.Forms.CheckBox()
        Me.pnlBoxes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAmtGrossDistribution
        '
        Me.lblAmtGrossDistribution.Location = New System.Drawing.Point(6, 8)
        Me.lblAmtGrossDistribution.Name = "lblAmtGrossDistribution"
        Me.lblAmtGrossDistribution.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtGrossDistribution.TabIndex = 0
        Me.lblAmtGrossDistribution.Text = "1 Gross distribution"
        '
        'txtAmtGrossDistribution
        '
        Me.txtAmtGrossDistribution.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtGrossDistribution.Location = New System.Drawing.Point(310, 12)
        Me.txtAmtGrossDistribution.MaxLength = 16
        Me.txtAmtGrossDistribution.Name = "txtAmtGrossDistribution"
        Me.txtAmtGrossDistribution.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtGrossDistribution.TabIndex = 1
        Me.txtAmtGrossDistribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtEarnings
        '
        Me.lblAmtEarnings.Location = New System.Drawing.Point(6, 42)
        Me.lblAmtEarnings.Name = "lblAmtEarnings"
        Me.lblAmtEarnings.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtEarnings.TabIndex = 2
        Me.lblAmtEarnings.Text = "2 Earnings on excess contributions"
        '
        'txtAmtEarnings
        '
        Me.txtAmtEarnings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtEarnings.Location = New System.Drawing.Point(310, 46)
        Me.txtAmtEarnings.MaxLength = 16
        Me.txtAmtEarnings.Name = "txtAmtEarnings"
        Me.txtAmtEarnings.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtEarnings.TabIndex = 3
        Me.txtAmtEarnings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDistributionCode
        '
        Me.lblDistributionCode.Location = New System.Drawing.Point(6, 76)
        Me.lblDistributionCode.Name = "lblDistributionCode"
        Me.lblDistributionCode.Size = New System.Drawing.Size(300, 30)
        Me.lblDistributionCode.TabIndex = 4
        Me.lblDistributionCode.Text = "3 Distribution code"
        '
        'txtDistributionCode
        '
        Me.txtDistributionCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDistributionCode.Location = New System.Drawing.Point(310, 80)
        Me.txtDistributionCode.MaxLength = 1
        Me.txtDistributionCode.Name = "txtDistributionCode"
        Me.txtDistributionCode.Size = New System.Drawing.Size(160, 20)
        Me.txtDistributionCode.TabIndex = 5
        '
        'lblAmtFairMarket
        '
        Me.lblAmtFairMarket.Location = New System.Drawing.Point(6, 110)
        Me.lblAmtFairMarket.Name = "lblAmtFairMarket"
        Me.lblAmtFairMarket.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtFairMarket.TabIndex = 6
        Me.lblAmtFairMarket.Text = "4 FMV on date of death"
        '
        'txtAmtFairMarket
        '
        Me.txtAmtFairMarket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFairMarket.Location = New System.Drawing.Point(310, 114)
        Me.txtAmtFairMarket.MaxLength = 16
        Me.txtAmtFairMarket.Name = "txtAmtFairMarket"
        Me.txtAmtFairMarket.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtFairMarket.TabIndex = 7
        Me.txtAmtFairMarket.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkIsHsa
        '
        Me.chkIsHsa.Location = New System.Drawing.Point(6, 144)
        Me.chkIsHsa.Name = "chkIsHsa"
        Me.chkIsHsa.Size = New System.Drawing.Size(470, 30)
        Me.chkIsHsa.TabIndex = 8
        Me.chkIsHsa.Text = "5 HSA"
        Me.chkIsHsa.UseVisualStyleBackColor = True
        '
        'chkIsArcherMsa
        '
        Me.chkIsArcherMsa.Location = New System.Drawing.Point(6, 178)
        Me.chkIsArcherMsa.Name = "chkIsArcherMsa"
        Me.chkIsArcherMsa.Size = New System.Drawing.Size(470, 30)
        Me.chkIsArcherMsa.TabIndex = 9
        Me.chkIsArcherMsa.Text = "5 Archer MSA"
        Me.chkIsArcherMsa.UseVisualStyleBackColor = True
        '
        'chkIsMaMsa
        '
        Me.chkIsMaMsa.Location = New System.Drawing.Point(6, 212)
        Me.chkIsMaMsa.Name = "chkIsMaMsa"
        Me.chkIsMaMsa.Size = New System.Drawing.Size(470, 30)
        Me.chkIsMaMsa.TabIndex = 10
        Me.chkIsMaMsa.Text = "5 MA MSA"
        Me.chkIsMaMsa.UseVisualStyleBackColor = True
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblAmtGrossDistribution)
        Me.pnlBoxes.Controls.Add(Me.txtAmtGrossDistribution)
        Me.pnlBoxes.Controls.Add(Me.lblAmtEarnings)
        Me.pnlBoxes.Controls.Add(Me.txtAmtEarnings)
        Me.pnlBoxes.Controls.Add(Me.lblDistributionCode)
        Me.pnlBoxes.Controls.Add(Me.txtDistributionCode)
        Me.pnlBoxes.Controls.Add(Me.lblAmtFairMarket)
        Me.pnlBoxes.Controls.Add(Me.txtAmtFairMarket)
        Me.pnlBoxes.Controls.Add(Me.chkIsHsa)
        Me.pnlBoxes.Controls.Add(Me.chkIsArcherMsa)
        Me.pnlBoxes.Controls.Add(Me.chkIsMaMsa)
        '
        'IrsForm1099SaUc
        '
        Me.Name = "IrsForm1099SaUc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
