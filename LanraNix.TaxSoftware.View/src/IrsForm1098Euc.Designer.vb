Partial Class IrsForm1098Euc
    Inherits IrsFormRecipientUc

    Public WithEvents lblAmtLoanInterest As Label
    Public WithEvents txtAmtLoanInterest As TextBox
    Public WithEvents chkIsLoanOrigination As CheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblAmtLoanInterest = New System.Windows.Forms.Label()
        Me.txtAmtLoanInterest = New System.Windows.Forms.TextBox()
        Me.chkIsLoanOrigination = New System.Windows.Forms.CheckBox()
        Me.pnlBoxes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAmtLoanInterest
        '
        Me.lblAmtLoanInterest.Location = New System.Drawing.Point(6, 8)
        Me.lblAmtLoanInterest.Name = "lblAmtLoanInterest"
        Me.lblAmtLoanInterest.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtLoanInterest.TabIndex = 0
        Me.lblAmtLoanInterest.Text = "1 Student loan interest received by lender"
        '
        'txtAmtLoanInterest
        '
        Me.txtAmtLoanInterest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtLoanInterest.Location = New System.Drawing.Point(310, 12)
        Me.txtAmtLoanInterest.MaxLength = 16
        Me.txtAmtLoanInterest.Name = "txtAmtLoanInterest"
        Me.txtAmtLoanInterest.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtLoanInterest.TabIndex = 1
        Me.txtAmtLoanInterest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkIsLoanOrigination
        '
        Me.chkIsLoanOrigination.Location = New System.Drawing.Point(6, 42)
        Me.chkIsLoanOrigination.Name = "chkIsLoanOrigination"
        Me.chkIsLoanOrigination.Size = New System.Drawing.Size(470, 30)
        Me.chkIsLoanOrigination.TabIndex = 2
        Me.chkIsLoanOrigination.Text = "2 Box 1 does not include loan origination fees and/or capitalized interest for loans made before September 1, 2004"
        Me.chkIsLoanOrigination.UseVisualStyleBackColor = True
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblAmtLoanInterest)
        Me.pnlBoxes.Controls.Add(Me.txtAmtLoanInterest)
        Me.pnlBoxes.Controls.Add(Me.chkIsLoanOrigination)
        '
        'IrsForm1098Euc
        '
        Me.Name = "IrsForm1098Euc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
