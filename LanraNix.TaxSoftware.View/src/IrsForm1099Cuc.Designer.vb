Partial Class IrsForm1099Cuc
    Inherits IrsFormRecipientUc

    Public WithEvents lblEventDate As Label
    Public WithEvents txtEventDate As TextBox
    Public WithEvents lblAmtDebt As Label
    Public WithEvents txtAmtDebt As TextBox
    Public WithEvents lblAmtInterest As Label
    Public WithEvents txtAmtInterest As TextBox
    Public WithEvents lblDescription1 As Label
    Public WithEvents txtDescription1 As TextBox
    Public WithEvents lblDescription2 As Label
    Public WithEvents txtDescription2 As TextBox
    Public WithEvents chkIsLiable As CheckBox
    Public WithEvents lblEventCode As Label
    Public WithEvents txtEventCode As TextBox
    Public WithEvents lblAmtFairMarket As Label
    Public WithEvents txtAmtFairMarket As TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblEventDate = New System.Windows.Forms.Label()
        Me.txtEventDate = New System.Windows.Forms.TextBox()
        Me.lblAmtDebt = New System.Windows.Forms.Label()
        Me.txtAmtDebt = New System.Windows.Forms.TextBox()
        Me.lblAmtInterest = New System.Windows.Forms.Label()
        Me.txtAmtInterest = New System.Windows.Forms.TextBox()
        Me.lblDescription1 = New System.Windows.Forms.Label()
        Me.txtDescription1 = New System.Windows.Forms.TextBox()
        Me.lblDescription2 = New System.Windows.Forms.Label()
        Me.txtDescription2 = New System.Windows.Forms.TextBox()
        Me.chkIsLiable = New System.Windows.Forms.CheckBox()
        Me.lblEventCode = New System.Windows.Forms.Label()
        Me.txtEventCode = New System.Windows.Forms.TextBox()
        Me.lblAmtFairMarket = New System.Windows.Forms.Label()
        Me.txtAmtFairMarket = New System.Windows.Forms.TextBox()
        Me.pnlBoxes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblEventDate
        '
        Me.lblEventDate.Location = New System.Drawing.Point(6, 8)
        Me.lblEventDate.Name = "lblEventDate"
        Me.lblEventDate.Size = New System.Drawing.Size(300, 30)
        Me.lblEventDate.TabIndex = 0
        Me.lblEventDate.Text = "1 Date of identifiable event"
        '
        'txtEventDate
        '
        Me.txtEventDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEventDate.Location = New System.Drawing.Point(310, 12)
        Me.txtEventDate.MaxLength = 10
        Me.txtEventDate.Name = "txtEventDate"
        Me.txtEventDate.Size = New System.Drawing.Size(160, 20)
        Me.txtEventDate.TabIndex = 1
        '
        'lblAmtDebt
        '
        Me.lblAmtDebt.Location = New System.Drawing.Point(6, 42)
        Me.lblAmtDebt.Name = "lblAmtDebt"
        Me.lblAmtDebt.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtDebt.TabIndex = 2
        Me.lblAmtDebt.Text = "2 Amount of debt discharged"
        '
        'txtAmtDebt
        '
        Me.txtAmtDebt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtDebt.Location = New System.Drawing.Point(310, 46)
        Me.txtAmtDebt.MaxLength = 16
        Me.txtAmtDebt.Name = "txtAmtDebt"
        Me.txtAmtDebt.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtDebt.TabIndex = 3
        Me.txtAmtDebt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtInterest
        '
        Me.lblAmtInterest.Location = New System.Drawing.Point(6, 76)
        Me.lblAmtInterest.Name = "lblAmtInterest"
        Me.lblAmtInterest.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtInterest.TabIndex = 4
        Me.lblAmtInterest.Text = "3 Interest, if included in box 2"
        '
        'txtAmtInterest
        '
        Me.txtAmtInterest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtInterest.Location = New System.Drawing.Point(310, 80)
        Me.txtAmtInterest.MaxLength = 16
        Me.txtAmtInterest.Name = "txtAmtInterest"
        Me.txtAmtInterest.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtInterest.TabIndex = 5
        Me.txtAmtInterest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDescription1
        '
        Me.lblDescription1.Location = New System.Drawing.Point(6, 110)
        Me.lblDescription1.Name = "lblDescription1"
        Me.lblDescription1.Size = New System.Drawing.Size(300, 30)
        Me.lblDescription1.TabIndex = 6
        Me.lblDescription1.Text = "4 Debt description (line 1)"
        '
        'txtDescription1
        '
        Me.txtDescription1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription1.Location = New System.Drawing.Point(310, 114)
        Me.txtDescription1.MaxLength = 40
        Me.txtDescription1.Name = "txtDescription1"
        Me.txtDescription1.Size = New System.Drawing.Size(160, 20)
        Me.txtDescription1.TabIndex = 7
        '
        'lblDescription2
        '
        Me.lblDescription2.Location = New System.Drawing.Point(6, 144)
        Me.lblDescription2.Name = "lblDescription2"
        Me.lblDescription2.Size = New System.Drawing.Size(300, 30)
        Me.lblDescription2.TabIndex = 8
        Me.lblDescription2.Text = "4 Debt description (line 2)"
        '
        'txtDescription2
        '
        Me.txtDescription2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription2.Location = New System.Drawing.Point(310, 148)
        Me.txtDescription2.MaxLength = 40
        Me.txtDescription2.Name = "txtDescription2"
        Me.txtDescription2.Size = New System.Drawing.Size(160, 20)
        Me.txtDescription2.TabIndex = 9
        '
        'chkIsLiable
        '
        Me.chkIsLiable.Location = New System.Drawing.Point(6, 178)
        Me.chkIsLiable.Name = "chkIsLiable"
        Me.chkIsLiable.Size = New System.Drawing.Size(470, 30)
        Me.chkIsLiable.TabIndex = 10
        Me.chkIsLiable.Text = "5 The debtor was personally liable for repayment of the debt"
        Me.chkIsLiable.UseVisualStyleBackColor = True
        '
        'lblEventCode
        '
        Me.lblEventCode.Location = New System.Drawing.Point(6, 212)
        Me.lblEventCode.Name = "lblEventCode"
        Me.lblEventCode.Size = New System.Drawing.Size(300, 30)
        Me.lblEventCode.TabIndex = 11
        Me.lblEventCode.Text = "6 Identifiable event code"
        '
        'txtEventCode
        '
        Me.txtEventCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEventCode.Location = New System.Drawing.Point(310, 216)
        Me.txtEventCode.MaxLength = 1
        Me.txtEventCode.Name = "txtEventCode"
        Me.txtEventCode.Size = New System.Drawing.Size(160, 20)
        Me.txtEventCode.TabIndex = 12
        '
        'lblAmtFairMarket
        '
        Me.lblAmtFairMarket.Location = New System.Drawing.Point(6, 246)
        Me.lblAmtFairMarket.Name = "lblAmtFairMarket"
        Me.lblAmtFairMarket.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtFairMarket.TabIndex = 13
        Me.lblAmtFairMarket.Text = "7 Fair market value of property"
        '
        'txtAmtFairMarket
        '
        Me.txtAmtFairMarket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFairMarket.Location = New System.Drawing.Point(310, 250)
        Me.txtAmtFairMarket.MaxLength = 16
        Me.txtAmtFairMarket.Name = "txtAmtFairMarket"
        Me.txtAmtFairMarket.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtFairMarket.TabIndex = 14
        Me.txtAmtFairMarket.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblEventDate)
        Me.pnlBoxes.Controls.Add(Me.txtEventDate)
        Me.pnlBoxes.Controls.Add(Me.lblAmtDebt)
        Me.pnlBoxes.Controls.Add(Me.txtAmtDebt)
        Me.pnlBoxes.Controls.Add(Me.lblAmtInterest)
        Me.pnlBoxes.Controls.Add(Me.txtAmtInterest)
        Me.pnlBoxes.Controls.Add(Me.lblDescription1)
        Me.pnlBoxes.Controls.Add(Me.txtDescription1)
        Me.pnlBoxes.Controls.Add(Me.lblDescription2)
        Me.pnlBoxes.Controls.Add(Me.txtDescription2)
        Me.pnlBoxes.Controls.Add(Me.chkIsLiable)
        Me.pnlBoxes.Controls.Add(Me.lblEventCode)
        Me.pnlBoxes.Controls.Add(Me.txtEventCode)
        Me.pnlBoxes.Controls.Add(Me.lblAmtFairMarket)
        Me.pnlBoxes.Controls.Add(Me.txtAmtFairMarket)
        '
        'IrsForm1099Cuc
        '
        Me.Name = "IrsForm1099Cuc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
