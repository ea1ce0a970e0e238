Partial Class IrsForm3922Uc
    Inherits IrsFormRecipientUc

    Public WithEvents lblGrantDate As Label
    Public WithEvents txtGrantDate As TextBox
    Public WithEvents lblExerciseDate As Label
    Public WithEvents txtExerciseDate As TextBox
    Public WithEvents lblAmtFMVGrant As Label
    Public WithEvents txtAmtFMVGrant As TextBox
    Public WithEvents lblAmtFMVExercise As Label
    Public WithEvents txtAmtFMVExercise As TextBox
    Public WithEvents lblAmtExercisePrice As Label
    Public WithEvents txtAmtExercisePrice As TextBox
    Public WithEvents lblNumberOfShares As Label
    Public WithEvents txtNumberOfShares As TextBox
    Public WithEvents lblTransferDate As Label
    Public WithEvents txtTransferDate As TextBox
    Public WithEvents lblAmtExercisePriceGrant As Label
    Public WithEvents txtAmtExercisePriceGrant As TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblGrantDate = New System.Windows.Forms.Label()
        Me.txtGrantDate = New System.Windows.Forms.TextBox()
        Me.lblExerciseDate = New System.Windows.Forms.Label()
        Me.txtExerciseDate = New System.Windows.Forms.TextBox()
        Me.lblAmtFMVGrant = New System.Windows.Forms.Label()
        Me.txtAmtFMVGrant = New System.Windows.Forms.TextBox()
        Me.lblAmtFMVExercise = New System.Windows.Forms.Label()
        Me.txtAmtFMVExercise = New System.Windows.Forms.TextBox()
        Me.lblAmtExercisePrice = New System.Windows.Forms.Label()
        Me.txtAmtExercisePrice = New System.Windows.Forms.TextBox()
        Me.lblNumberOfShares = New System.Windows.Forms.Label()
        Me.txtNumberOfShares = New System.Windows.Forms.TextBox()
        Me.lblTransferDate = New System.Windows.Forms.Label()
        Me.txtTransferDate = New System.Windows.Forms.TextBox()
        Me.lblAmtExercisePriceGrant = New System.Windows.Forms.Label()
        Me.txtAmtExercisePriceGrant = New System.Windows.Forms.TextBox()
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
        'lblAmtFMVGrant
        '
        Me.lblAmtFMVGrant.Location = New System.Drawing.Point(6, 76)
        Me.lblAmtFMVGrant.Name = "lblAmtFMVGrant"
        Me.lblAmtFMVGrant.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtFMVGrant.TabIndex = 4
        Me.lblAmtFMVGrant.Text = "3 Fair market value per share on grant date"
        '
        'txtAmtFMVGrant
        '
        Me.txtAmtFMVGrant.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFMVGrant.Location = New System.Drawing.Point(310, 80)
        Me.txtAmtFMVGrant.MaxLength = 16
        Me.txtAmtFMVGrant.Name = "txtAmtFMVGrant"
        Me.txtAmtFMVGrant.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtFMVGrant.TabIndex = 5
        Me.txtAmtFMVGrant.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtFMVExercise
        '
        Me.lblAmtFMVExercise.Location = New System.Drawing.Point(6, 110)
        Me.lblAmtFMVExercise.Name = "lblAmtFMVExercise"
        Me.lblAmtFMVExercise.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtFMVExercise.TabIndex = 6
        Me.lblAmtFMVExercise.Text = "4 Fair market value per share on exercise date"
        '
        'txtAmtFMVExercise
        '
        Me.txtAmtFMVExercise.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFMVExercise.Location = New System.Drawing.Point(310, 114)
        Me.txtAmtFMVExercise.MaxLength = 16
        Me.txtAmtFMVExercise.Name = "txtAmtFMVExercise"
        Me.txtAmtFMVExercise.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtFMVExercise.TabIndex = 7
        Me.txtAmtFMVExercise.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtExercisePrice
        '
        Me.lblAmtExercisePrice.Location = New System.Drawing.Point(6, 144)
        Me.lblAmtExercisePrice.Name = "lblAmtExercisePrice"
        Me.lblAmtExercisePrice.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtExercisePrice.TabIndex = 8
        Me.lblAmtExercisePrice.Text = "5 Exercise price paid per share"
        '
        'txtAmtExercisePrice
        '
        Me.txtAmtExercisePrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtExercisePrice.Location = New System.Drawing.Point(310, 148)
        Me.txtAmtExercisePrice.MaxLength = 16
        Me.txtAmtExercisePrice.Name = "txtAmtExercisePrice"
        Me.txtAmtExercisePrice.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtExercisePrice.TabIndex = 9
        Me.txtAmtExercisePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNumberOfShares
        '
        Me.lblNumberOfShares.Location = New System.Drawing.Point(6, 178)
        Me.lblNumberOfShares.Name = "lblNumberOfShares"
        Me.lblNumberOfShares.Size = New System.Drawing.Size(300, 30)
        Me.lblNumberOfShares.TabIndex = 10
        Me.lblNumberOfShares.Text = "6 No. of shares transferred"
        '
        'txtNumberOfShares
        '
        Me.txtNumberOfShares.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumberOfShares.Location = New System.Drawing.Point(310, 182)
        Me.txtNumberOfShares.MaxLength = 9
        Me.txtNumberOfShares.Name = "txtNumberOfShares"
        Me.txtNumberOfShares.Size = New System.Drawing.Size(160, 20)
        Me.txtNumberOfShares.TabIndex = 11
        Me.txtNumberOfShares.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTransferDate
        '
        Me.lblTransferDate.Location = New System.Drawing.Point(6, 212)
        Me.lblTransferDate.Name = "lblTransferDate"
        Me.lblTransferDate.Size = New System.Drawing.Size(300, 30)
        Me.lblTransferDate.TabIndex = 12
        Me.lblTransferDate.Text = "7 Date legal title transferred"
        '
        'txtTransferDate
        '
        Me.txtTransferDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTransferDate.Location = New System.Drawing.Point(310, 216)
        Me.txtTransferDate.MaxLength = 10
        Me.txtTransferDate.Name = "txtTransferDate"
        Me.txtTransferDate.Size = New System.Drawing.Size(160, 20)
        Me.txtTransferDate.TabIndex = 13
        '
        'lblAmtExercisePriceGrant
        '
        Me.lblAmtExercisePriceGrant.Location = New System.Drawing.Point(6, 246)
        Me.lblAmtExercisePriceGrant.Name = "lblAmtExercisePriceGrant"
        Me.lblAmtExercisePriceGrant.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtExercisePriceGrant.TabIndex = 14
        Me.lblAmtExercisePriceGrant.Text = "8 Exercise price per share determined as if the option was exercised on the date in box 1"
        '
        'txtAmtExercisePriceGrant
        '
        Me.txtAmtExercisePriceGrant.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtExercisePriceGrant.Location = New System.Drawing.Point(310, 250)
        Me.txtAmtExercisePriceGrant.MaxLength = 16
        Me.txtAmtExercisePriceGrant.Name = "txtAmtExercisePriceGrant"
        Me.txtAmtExercisePriceGrant.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtExercisePriceGrant.TabIndex = 15
        Me.txtAmtExercisePriceGrant.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblGrantDate)
        Me.pnlBoxes.Controls.Add(Me.txtGrantDate)
        Me.pnlBoxes.Controls.Add(Me.lblExerciseDate)
        Me.pnlBoxes.Controls.Add(Me.txtExerciseDate)
        Me.pnlBoxes.Controls.Add(Me.lblAmtFMVGrant)
        Me.pnlBoxes.Controls.Add(Me.txtAmtFMVGrant)
        Me.pnlBoxes.Controls.Add(Me.lblAmtFMVExercise)
        Me.pnlBoxes.Controls.Add(Me.txtAmtFMVExercise)
        Me.pnlBoxes.Controls.Add(Me.lblAmtExercisePrice)
        Me.pnlBoxes.Controls.Add(Me.txtAmtExercisePrice)
        Me.pnlBoxes.Controls.Add(Me.lblNumberOfShares)
        Me.pnlBoxes.Controls.Add(Me.txtNumberOfShares)
        Me.pnlBoxes.Controls.Add(Me.lblTransferDate)
        Me.pnlBoxes.Controls.Add(Me.txtTransferDate)
        Me.pnlBoxes.Controls.Add(Me.lblAmtExercisePriceGrant)
        Me.pnlBoxes.Controls.Add(Me.txtAmtExercisePriceGrant)
        '
        'IrsForm3922Uc
        '
        Me.Name = "IrsForm3922Uc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
