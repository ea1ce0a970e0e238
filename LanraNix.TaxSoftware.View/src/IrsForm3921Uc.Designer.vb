Partial Class IrsForm3921Uc
    Inherits IrsFormRecipientUc

    Public WithEvents lblGrantDate As Label
    Public WithEvents txtGrantDate As TextBox
    Public WithEvents lblExerciseDate As Label
    Public WithEvents txtExerciseDate As TextBox
    Public WithEvents lblAmtExercisePrice As Label
    Public WithEvents txtAmtExercisePrice As TextBox
    Public WithEvents lblAmtFairMarket As Label
    Public WithEvents txtAmtFairMarket As TextBox
    Public WithEvents lblNumberOfShares As Label
    Public WithEvents txtNumberOfShares As TextBox
    Public WithEvents lblOtherCorporation As Label
    Public WithEvents txtOtherCorporation As TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblGrantDate = New System.Windows.Forms.Label()
        Me.txtGrantDate = New System.Windows.Forms.TextBox()
        Me.lblExerciseDate = New System.Windows.Forms.Label()
        Me.txtExerciseDate = New System.Windows.Forms.TextBox()
        Me.lblAmtExercisePrice = New System.Windows.Forms.Label()
        Me.txtAmtExercisePrice = New System.Windows.Forms.TextBox()
        Me.lblAmtFairMarket = New System.Windows.Forms.Label()
        Me.txtAmtFairMarket = New System.Windows.Forms.TextBox()
        Me.lblNumberOfShares = New System.Windows.Forms.Label()
        Me.txtNumberOfShares = New System.Windows.Forms.TextBox()
        Me.lblOtherCorporation = New System.Windows.Forms.Label()
        Me.txtOtherCorporation = New System.Windows.Forms.TextBox()
        Me.pnlBoxes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblGrantDate
        '
        Me.lblGrantDate.Location = New System.Drawing.Point(6, 8)
        Me.lblGrantDate.Name = "lblGrantDate"
        Me.lblGrantDate.Size = New System.Drawing.Size(300, 30)
        Me.lblGrantDate.TabIndex = 0
        Me.lblGrantDate.Text = "1 Date option granted"
        '
        'txtGrantDate
        '
        Me.txtGrantDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGrantDate.Location = New System.Drawing.Point(310, 12)
        Me.txtGrantDate.MaxLength = 10
        Me.txtGrantDate.Name = "txtGrantDate"
        Me.txtGrantDate.Size = New System.Drawing.Size(160, 20)
        Me.txtGrantDate.TabIndex = 1
        '
        'lblExerciseDate
        '
        Me.lblExerciseDate.Location = New System.Drawing.Point(6, 42)
        Me.lblExerciseDate.Name = "lblExerciseDate"
        Me.lblExerciseDate.Size = New System.Drawing.Size(300, 30)
        Me.lblExerciseDate.TabIndex = 2
        Me.lblExerciseDate.Text = "2 Date option exercised"
        '
        'txtExerciseDate
        '
        Me.txtExerciseDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtExerciseDate.Location = New System.Drawing.Point(310, 46)
        Me.txtExerciseDate.MaxLength = 10
        Me.txtExerciseDate.Name = "txtExerciseDate"
        Me.txtExerciseDate.Size = New System.Drawing.Size(160, 20)
        Me.txtExerciseDate.TabIndex = 3
        '
        'lblAmtExercisePrice
        '
        Me.lblAmtExercisePrice.Location = New System.Drawing.Point(6, 76)
        Me.lblAmtExercisePrice.Name = "lblAmtExercisePrice"
        Me.lblAmtExercisePrice.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtExercisePrice.TabIndex = 4
        Me.lblAmtExercisePrice.Text = "3 Exercise price per share"
        '
        'txtAmtExercisePrice
        '
        Me.txtAmtExercisePrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtExercisePrice.Location = New System.Drawing.Point(310, 80)
        Me.txtAmtExercisePrice.MaxLength = 16
        Me.txtAmtExercisePrice.Name = "txtAmtExercisePrice"
        Me.txtAmtExercisePrice.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtExercisePrice.TabIndex = 5
        Me.txtAmtExercisePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtFairMarket
        '
        Me.lblAmtFairMarket.Location = New System.Drawing.Point(6, 110)
        Me.lblAmtFairMarket.Name = "lblAmtFairMarket"
        Me.lblAmtFairMarket.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtFairMarket.TabIndex = 6
        Me.lblAmtFairMarket.Text = "4 Fair market value per share on exercise date"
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
        'lblNumberOfShares
        '
        Me.lblNumberOfShares.Location = New System.Drawing.Point(6, 144)
        Me.lblNumberOfShares.Name = "lblNumberOfShares"
        Me.lblNumberOfShares.Size = New System.Drawing.Size(300, 30)
        Me.lblNumberOfShares.TabIndex = 8
        Me.lblNumberOfShares.Text = "5 No. of shares transferred"
        '
        'txtNumberOfShares
        '
        Me.txtNumberOfShares.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumberOfShares.Location = New System.Drawing.Point(310, 148)
        Me.txtNumberOfShares.MaxLength = 9
        Me.txtNumberOfShares.Name = "txtNumberOfShares"
        Me.txtNumberOfShares.Size = New System.Drawing.Size(160, 20)
        Me.txtNumberOfShares.TabIndex = 9
        Me.txtNumberOfShares.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOtherCorporation
        '
        Me.lblOtherCorporation.Location = New System.Drawing.Point(6, 178)
        Me.lblOtherCorporation.Name = "lblOtherCorporation"
        Me.lblOtherCorporation.Size = New System.Drawing.Size(300, 30)
        Me.lblOtherCorporation.TabIndex = 10
        Me.lblOtherCorporation.Text = "6 If other than transferor, name, address, and EIN of corporation whose stock is being transferred"
        '
        'txtOtherCorporation
        '
        Me.txtOtherCorporation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherCorporation.Location = New System.Drawing.Point(310, 182)
        Me.txtOtherCorporation.MaxLength = 80
        Me.txtOtherCorporation.Name = "txtOtherCorporation"
        Me.txtOtherCorporation.Size = New System.Drawing.Size(160, 20)
        Me.txtOtherCorporation.TabIndex = 11
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblGrantDate)
        Me.pnlBoxes.Controls.Add(Me.txtGrantDate)
        Me.pnlBoxes.Controls.Add(Me.lblExerciseDate)
        Me.pnlBoxes.Controls.Add(Me.txtExerciseDate)
        Me.pnlBoxes.Controls.Add(Me.lblAmtExercisePrice)
        Me.pnlBoxes.Controls.Add(Me.txtAmtExercisePrice)
        Me.pnlBoxes.Controls.Add(Me.lblAmtFairMarket)
        Me.pnlBoxes.Controls.Add(Me.txtAmtFairMarket)
        Me.pnlBoxes.Controls.Add(Me.lblNumberOfShares)
        Me.pnlBoxes.Controls.Add(Me.txtNumberOfShares)
        Me.pnlBoxes.Controls.Add(Me.lblOtherCorporation)
        Me.pnlBoxes.Controls.Add(Me.txtOtherCorporation)
        '
        'IrsForm3921Uc
        '
        Me.Name = "IrsForm3921Uc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
