Partial Class IrsForm1099Quc
    Inherits IrsFormRecipientUc

    Public WithEvents lblAmtGrossDistribution As Label
    Public WithEvents txtAmtGrossDistribution As TextBox
    Public WithEvents lblAmtEarnings As Label
    Public WithEvents txtAmtEarnings As TextBox
    Public WithEvents lblAmtBasis As Label
    Public WithEvents txtAmtBasis As TextBox
    Public WithEvents chkIsTrusteeTransfer As CheckBox
    Public WithEvents chkIsPrivateProgram As CheckBox
    Public WithEvents chkIsStateProgram As CheckBox
    Public WithEvents chkIsCoverdellEsa As CheckBox
    Public WithEvents chkIsNotBeneficiary As CheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblAmtGrossDistribution = New System.Windows.Forms.Label()
        Me.txtAmtGrossDistribution = New System.Windows.Forms.TextBox()
        Me.lblAmtEarnings = New System.Windows.Forms.Label()
        Me.txtAmtEarnings = New System.Windows.Forms.TextBox()
        Me.lblAmtBasis = New System.Windows.Forms.Label()
        Me.txtAmtBasis = New System.Windows.Forms.TextBox()
        Me.chkIsTrusteeTransfer = New System.Windows.Forms.CheckBox()
        Me.chkIsPrivateProgram = New System.Windows.Forms.CheckBox()
        Me.chkIsStateProgram = New System.Windows.Forms.CheckBox()
        Me.chkIsCoverdellEsa = New System.Windows.Forms.CheckBox()
        Me.chkIsNotBeneficiary = New System.Windows.Forms.CheckBox()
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
        Me.lblAmtEarnings.Text = "2 Earnings"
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
        'lblAmtBasis
        '
        Me.lblAmtBasis.Location = New System.Drawing.Point(6, 76)
        Me.lblAmtBasis.Name = "lblAmtBasis"
        Me.lblAmtBasis.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtBasis.TabIndex = 4
        Me.lblAmtBasis.Text = "3 Basis"
        '
        'txtAmtBasis
        '
        Me.txtAmtBasis.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtBasis.Location = New System.Drawing.Point(310, 80)
        Me.txtAmtBasis.MaxLength = 16
        Me.txtAmtBasis.Name = "txtAmtBasis"
        Me.txtAmtBasis.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtBasis.TabIndex = 5
        Me.txtAmtBasis.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkIsTrusteeTransfer
        '
        Me.chkIsTrusteeTransfer.Location = New System.Drawing.Point(6, 110)
        Me.chkIsTrusteeTransfer.Name = "chkIsTrusteeTransfer"
        Me.chkIsTrusteeTransfer.Size = New System.Drawing.Size(470, 30)
        Me.chkIsTrusteeTransfer.TabIndex = 6
        Me.chkIsTrusteeTransfer.Text = "4 Trustee-to-trustee transfer"
        Me.chkIsTrusteeTransfer.UseVisualStyleBackColor = True
        '
        'chkIsPrivateProgram
        '
        Me.chkIsPrivateProgram.Location = New System.Drawing.Point(6, 144)
        Me.chkIsPrivateProgram.Name = "chkIsPrivateProgram"
        Me.chkIsPrivateProgram.Size = New System.Drawing.Size(470, 30)
        Me.chkIsPrivateProgram.TabIndex = 7
        Me.chkIsPrivateProgram.Text = "5 Qualified tuition program: private"
        Me.chkIsPrivateProgram.UseVisualStyleBackColor = True
        '
        'chkIsStateProgram
        '
        Me.chkIsStateProgram.Location = New System.Drawing.Point(6, 178)
        Me.chkIsStateProgram.Name = "chkIsStateProgram"
        Me.chkIsStateProgram.Size = New System.Drawing.Size(470, 30)
        Me.chkIsStateProgram.TabIndex = 8
        Me.chkIsStateProgram.Text = "5 Qualified tuition program: state"
        Me.chkIsStateProgram.UseVisualStyleBackColor = True
        '
        'chkIsCoverdellEsa
        '
        Me.chkIsCoverdellEsa.Location = New System.Drawing.Point(6, 212)
        Me.chkIsCoverdellEsa.Name = "chkIsCoverdellEsa"
        Me.chkIsCoverdellEsa.Size = New System.Drawing.Size(470, 30)
        Me.chkIsCoverdellEsa.TabIndex = 9
        Me.chkIsCoverdellEsa.Text = "5 Coverdell ESA"
        Me.chkIsCoverdellEsa.UseVisualStyleBackColor = True
        '
        'chkIsNotBeneficiary
        '
        Me.chkIsNotBeneficiary.Location = New System.Drawing.Point(6, 246)
        Me.chkIsNotBeneficiary.Name = "chkIsNotBeneficiary"
        Me.chkIsNotBeneficiary.Size = New System.Drawing.Size(470, 30)
        Me.chkIsNotBeneficiary.TabIndex = 10
        Me.chkIsNotBeneficiary.Text = "6 The recipient is not the designated beneficiary"
        Me.chkIsNotBeneficiary.UseVisualStyleBackColor = True
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblAmtGrossDistribution)
        Me.pnlBoxes.Controls.Add(Me.txtAmtGrossDistribution)
        Me.pnlBoxes.Controls.Add(Me.lblAmtEarnings)
        Me.pnlBoxes.Controls.Add(Me.txtAmtEarnings)
        Me.pnlBoxes.Controls.Add(Me.lblAmtBasis)
        Me.pnlBoxes.Controls.Add(Me.txtAmtBasis)
        Me.pnlBoxes.Controls.Add(Me.chkIsTrusteeTransfer)
        Me.pnlBoxes.Controls.Add(Me.chkIsPrivateProgram)
        Me.pnlBoxes.Controls.Add(Me.chkIsStateProgram)
        Me.pnlBoxes.Controls.Add(Me.chkIsCoverdellEsa)
        Me.pnlBoxes.Controls.Add(Me.chkIsNotBeneficiary)
        '
        'IrsForm1099Quc
        '
        Me.Name = "IrsForm1099Quc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
