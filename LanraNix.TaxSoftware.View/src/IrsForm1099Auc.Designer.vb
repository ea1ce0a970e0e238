Partial Class IrsForm1099Auc
    Inherits IrsFormRecipientUc

    Public WithEvents lblAcquisitionDate As Label
    Public WithEvents txtAcquisitionDate As TextBox
    Public WithEvents lblAmtPrincipal As Label
    Public WithEvents txtAmtPrincipal As TextBox
    Public WithEvents lblAmtFairMarket As Label
    Public WithEvents txtAmtFairMarket As TextBox
    Public WithEvents chkIsLiable As CheckBox
    Public WithEvents lblDescription1 As Label
    Public WithEvents txtDescription1 As TextBox
    Public WithEvents lblDescription2 As Label
    Public WithEvents txtDescription2 As TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblAcquisitionDate = New System.Windows.Forms.Label()
        Me.txtAcquisitionDate = New System.Windows.Forms.TextBox()
        Me.lblAmtPrincipal = New System.Windows.Forms.Label()
        Me.txtAmtPrincipal = New System.Windows.Forms.TextBox()
        Me.lblAmtFairMarket = New System.Windows.Forms.Label()
        Me.txtAmtFairMarket = New System.Windows.Forms.TextBox()
        Me.chkIsLiable = New System.Windows.Forms.CheckBox()
        Me.lblDescription1 = New System.Windows.Forms.Label()
        Me.txtDescription1 = New System.Windows.Forms.TextBox()
        Me.lblDescription2 = New System.Windows.Forms.Label()
        Me.txtDescription2 = New System.Windows.Forms.TextBox()
        Me.pnlBoxes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAcquisitionDate
        '
        Me.lblAcquisitionDate.Location = New System.Drawing.Point(6, 8)
        Me.lblAcquisitionDate.Name = "lblAcquisitionDate"
        Me.lblAcquisitionDate.Size = New System.Drawing.Size(300, 30)
        Me.lblAcquisitionDate.TabIndex = 0
        Me.lblAcquisitionDate.Text = "1 Date of lender's acquisition or knowledge of abandonment"
        '
        'txtAcquisitionDate
        '
        Me.txtAcquisitionDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAcquisitionDate.Location = New System.Drawing.Point(310, 12)
        Me.txtAcquisitionDate.MaxLength = 10
        Me.txtAcquisitionDate.Name = "txtAcquisitionDate"
        Me.txtAcquisitionDate.Size = New System.Drawing.Size(160, 20)
        Me.txtAcquisitionDate.TabIndex = 1
        '
        'lblAmtPrincipal
        '
        Me.lblAmtPrincipal.Location = New System.Drawing.Point(6, 42)
        Me.lblAmtPrincipal.Name = "lblAmtPrincipal"
        Me.lblAmtPrincipal.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtPrincipal.TabIndex = 2
        Me.lblAmtPrincipal.Text = "2 Balance of principal outstanding"
        '
        'txtAmtPrincipal
        '
        Me.txtAmtPrincipal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtPrincipal.Location = New System.Drawing.Point(310, 46)
        Me.txtAmtPrincipal.MaxLength = 16
        Me.txtAmtPrincipal.Name = "txtAmtPrincipal"
        Me.txtAmtPrincipal.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtPrincipal.TabIndex = 3
        Me.txtAmtPrincipal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtFairMarket
        '
        Me.lblAmtFairMarket.Location = New System.Drawing.Point(6, 76)
        Me.lblAmtFairMarket.Name = "lblAmtFairMarket"
        Me.lblAmtFairMarket.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtFairMarket.TabIndex = 4
        Me.lblAmtFairMarket.Text = "4 Fair market value of property"
        '
        'txtAmtFairMarket
        '
        Me.txtAmtFairMarket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFairMarket.Location = New System.Drawing.Point(310, 80)
        Me.txtAmtFairMarket.MaxLength = 16
        Me.txtAmtFairMarket.Name = "txtAmtFairMarket"
        Me.txtAmtFairMarket.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtFairMarket.TabIndex = 5
        Me.txtAmtFairMarket.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkIsLiable
        '
        Me.chkIsLiable.Location = New System.Drawing.Point(6, 110)
        Me.chkIsLiable.Name = "chkIsLiable"
        Me.chkIsLiable.Size = New System.Drawing.Size(470, 30)
        Me.chkIsLiable.TabIndex = 6
        Me.chkIsLiable.Text = "5 The borrower was personally liable for repayment of the debt"
        Me.chkIsLiable.UseVisualStyleBackColor = True
        '
        'lblDescription1
        '
        Me.lblDescription1.Location = New System.Drawing.Point(6, 144)
        Me.lblDescription1.Name = "lblDescription1"
        Me.lblDescription1.Size = New System.Drawing.Size(300, 30)
        Me.lblDescription1.TabIndex = 7
        Me.lblDescription1.Text = "6 Description of property (line 1)"
        '
        'txtDescription1
        '
        Me.txtDescription1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription1.Location = New System.Drawing.Point(310, 148)
        Me.txtDescription1.MaxLength = 40
        Me.txtDescription1.Name = "txtDescription1"
        Me.txtDescription1.Size = New System.Drawing.Size(160, 20)
        Me.txtDescription1.TabIndex = 8
        '
        'lblDescription2
        '
        Me.lblDescription2.Location = New System.Drawing.Point(6, 178)
        Me.lblDescription2.Name = "lblDescription2"
        Me.lblDescription2.Size = New System.Drawing.Size(300, 30)
        Me.lblDescription2.TabIndex = 9
        Me.lblDescription2.Text = "6 Description (line 2)"
        '
        'txtDescription2
        '
        Me.txtDescription2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription2.Location = New System.Drawing.Point(310, 182)
        Me.txtDescription2.MaxLength = 40
        Me.txtDescription2.Name = "txtDescription2"
        Me.txtDescription2.Size = New System.Drawing.Size(160, 20)
        Me.txtDescription2.TabIndex = 10
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblAcquisitionDate)
        Me.pnlBoxes.Controls.Add(Me.txtAcquisitionDate)
        Me.pnlBoxes.Controls.Add(Me.lblAmtPrincipal)
        Me.pnlBoxes.Controls.Add(Me.txtAmtPrincipal)
        Me.pnlBoxes.Controls.Add(Me.lblAmtFairMarket)
        Me.pnlBoxes.Controls.Add(Me.txtAmtFairMarket)
        Me.pnlBoxes.Controls.Add(Me.chkIsLiable)
        Me.pnlBoxes.Controls.Add(Me.lblDescription1)
        Me.pnlBoxes.Controls.Add(Me.txtDescription1)
        Me.pnlBoxes.Controls.Add(Me.lblDescription2)
        Me.pnlBoxes.Controls.Add(Me.txtDescription2)
        '
        'IrsForm1099Auc
        '
        Me.Name = "IrsForm1099Auc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
