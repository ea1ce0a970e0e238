Partial Class IrsForm1099CapUc
    Inherits IrsFormRecipientUc

    Public WithEvents lblSaleDate As Label
    Public WithEvents txtSaleDate As TextBox
    Public WithEvents lblAmtAggregate As Label
    Public WithEvents txtAmtAggregate As TextBox
    Public WithEvents lblNumberOfShares As Label
    Public WithEvents txtNumberOfShares As TextBox
    Public WithEvents lblStockClasses As Label
    Public WithEvents txtStockClasses As TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblSaleDate = New System.Windows.Forms.Label()
        Me.txtSaleDate = New System.Windows.Forms.TextBox()
        Me.lblAmtAggregate = New System.Windows.Forms.Label()
        Me.txtAmtAggregate = New System.Windows.Forms.TextBox()
        Me.lblNumberOfShares = New System.Windows.Forms.Label()
        Me.txtNumberOfShares = New System.Windows.Forms.TextBox()
        Me.lblStockClasses = New System.Windows.Forms.Label()
        Me.txtStockClasses = New System.Windows.Forms.TextBox()
        Me.pnlBoxes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSaleDate
        '
        Me.lblSaleDate.Location = New System.Drawing.Point(6, 8)
        Me.lblSaleDate.Name = "lblSaleDate"
        Me.lblSaleDate.Size = New System.Drawing.Size(300, 30)
        Me.lblSaleDate.TabIndex = 0
        Me.lblSaleDate.Text = "1 Date of sale or exchange"
        '
        'txtSaleDate
        '
        Me.txtSaleDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSaleDate.Location = New System.Drawing.Point(310, 12)
        Me.txtSaleDate.MaxLength = 10
        Me.txtSaleDate.Name = "txtSaleDate"
        Me.txtSaleDate.Size = New System.Drawing.Size(160, 20)
        Me.txtSaleDate.TabIndex = 1
        '
        'lblAmtAggregate
        '
        Me.lblAmtAggregate.Location = New System.Drawing.Point(6, 42)
        Me.lblAmtAggregate.Name = "lblAmtAggregate"
        Me.lblAmtAggregate.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtAggregate.TabIndex = 2
        Me.lblAmtAggregate.Text = "2 Aggregate amount received"
        '
        'txtAmtAggregate
        '
        Me.txtAmtAggregate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtAggregate.Location = New System.Drawing.Point(310, 46)
        Me.txtAmtAggregate.MaxLength = 16
        Me.txtAmtAggregate.Name = "txtAmtAggregate"
        Me.txtAmtAggregate.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtAggregate.TabIndex = 3
        Me.txtAmtAggregate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNumberOfShares
        '
        Me.lblNumberOfShares.Location = New System.Drawing.Point(6, 76)
        Me.lblNumberOfShares.Name = "lblNumberOfShares"
        Me.lblNumberOfShares.Size = New System.Drawing.Size(300, 30)
        Me.lblNumberOfShares.TabIndex = 4
        Me.lblNumberOfShares.Text = "3 Number of shares exchanged"
        '
        'txtNumberOfShares
        '
        Me.txtNumberOfShares.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumberOfShares.Location = New System.Drawing.Point(310, 80)
        Me.txtNumberOfShares.MaxLength = 9
        Me.txtNumberOfShares.Name = "txtNumberOfShares"
        Me.txtNumberOfShares.Size = New System.Drawing.Size(160, 20)
        Me.txtNumberOfShares.TabIndex = 5
        Me.txtNumberOfShares.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblStockClasses
        '
        Me.lblStockClasses.Location = New System.Drawing.Point(6, 110)
        Me.lblStockClasses.Name = "lblStockClasses"
        Me.lblStockClasses.Size = New System.Drawing.Size(300, 30)
        Me.lblStockClasses.TabIndex = 6
        Me.lblStockClasses.Text = "4 Classes of stock exchanged"
        '
        'txtStockClasses
        '
        Me.txtStockClasses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStockClasses.Location = New System.Drawing.Point(310, 114)
        Me.txtStockClasses.MaxLength = 40
        Me.txtStockClasses.Name = "txtStockClasses"
        Me.txtStockClasses.Size = New System.Drawing.Size(160, 20)
        Me.txtStockClasses.TabIndex = 7
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblSaleDate)
        Me.pnlBoxes.Controls.Add(Me.txtSaleDate)
        Me.pnlBoxes.Controls.Add(Me.lblAmtAggregate)
        Me.pnlBoxes.Controls.Add(Me.txtAmtAggregate)
        Me.pnlBoxes.Controls.Add(Me.lblNumberOfShares)
        Me.pnlBoxes.Controls.Add(Me.txtNumberOfShares)
        Me.pnlBoxes.Controls.Add(Me.lblStockClasses)
        Me.pnlBoxes.Controls.Add(Me.txtStockClasses)
        '
        'IrsForm1099CapUc
        '
        Me.Name = "IrsForm1099CapUc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
