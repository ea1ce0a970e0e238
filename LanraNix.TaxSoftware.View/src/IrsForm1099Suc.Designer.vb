Partial Class IrsForm1099Suc
    Inherits IrsFormRecipientUc

    Public WithEvents lblClosingDate As Label
    Public WithEvents txtClosingDate As TextBox
    Public WithEvents lblAmtGrossProceeds As Label
    Public WithEvents txtAmtGrossProceeds As TextBox
    Public WithEvents lblDescription1 As Label
    Public WithEvents txtDescription1 As TextBox
    Public WithEvents lblDescription2 As Label
    Public WithEvents txtDescription2 As TextBox
    Public WithEvents lblDescription3 As Label
    Public WithEvents txtDescription3 As TextBox
    Public WithEvents chkIsServices As CheckBox
    Public WithEvents chkIsForeigner As CheckBox
    Public WithEvents lblAmtRealEstateTax As Label
    Public WithEvents txtAmtRealEstateTax As TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblClosingDate = New System.Windows.Forms.Label()
        Me.txtClosingDate = New System.Windows.Forms.TextBox()
        Me.lblAmtGrossProceeds = New System.Windows.Forms.Label()
        Me.txtAmtGrossProceeds = New System.Windows.Forms.TextBox()
        Me.lblDescription1 = New System.Windows.Forms.Label()
        Me.txtDescription1 = New System.Windows.Forms.TextBox()
        Me.lblDescription2 = New System.Windows.Forms.Label()
        Me.txtDescription2 = New System.Windows.Forms.TextBox()
        Me.lblDescription3 = New System.Windows.Forms.Label()
        Me.txtDescription3 = New System.Windows.Forms.TextBox()
        Me.chkIsServices = New System.Windows.Forms.CheckBox()
        Me.chkIsForeigner = New System.Windows.Forms.CheckBox()
        Me.lblAmtRealEstateTax = New System.Windows.Forms.Label()
        Me.txtAmtRealEstateTax = New System.Windows.Forms.TextBox()
        Me.pnlBoxes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblClosingDate
        '
        Me.lblClosingDate.Location = New System.Drawing.Point(6, 8)
        Me.lblClosingDate.Name = "lblClosingDate"
        Me.lblClosingDate.Size = New System.Drawing.Size(300, 30)
        Me.lblClosingDate.TabIndex = 0
        Me.lblClosingDate.Text = "1 Date of closing"
        '
        'txtClosingDate
        '
        Me.txtClosingDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtClosingDate.Location = New System.Drawing.Point(310, 12)
        Me.txtClosingDate.MaxLength = 10
        Me.txtClosingDate.Name = "txtClosingDate"
        Me.txtClosingDate.Size = New System.Drawing.Size(160, 20)
        Me.txtClosingDate.TabIndex = 1
        '
        'lblAmtGrossProceeds
        '
        Me.lblAmtGrossProceeds.Location = New System.Drawing.Point(6, 42)
        Me.lblAmtGrossProceeds.Name = "lblAmtGrossProceeds"
        Me.lblAmtGrossProceeds.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtGrossProceeds.TabIndex = 2
        Me.lblAmtGrossProceeds.Text = "2 Gross proceeds"
        '
        'txtAmtGrossProceeds
        '
        Me.txtAmtGrossProceeds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtGrossProceeds.Location = New System.Drawing.Point(310, 46)
        Me.txtAmtGrossProceeds.MaxLength = 16
        Me.txtAmtGrossProceeds.Name = "txtAmtGrossProceeds"
        Me.txtAmtGrossProceeds.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtGrossProceeds.TabIndex = 3
        Me.txtAmtGrossProceeds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDescription1
        '
        Me.lblDescription1.Location = New System.Drawing.Point(6, 76)
        Me.lblDescription1.Name = "lblDescription1"
        Me.lblDescription1.Size = New System.Drawing.Size(300, 30)
        Me.lblDescription1.TabIndex = 4
        Me.lblDescription1.Text = "3 Address or legal description (line 1)"
        '
        'txtDescription1
        '
        Me.txtDescription1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription1.Location = New System.Drawing.Point(310, 80)
        Me.txtDescription1.MaxLength = 40
        Me.txtDescription1.Name = "txtDescription1"
        Me.txtDescription1.Size = New System.Drawing.Size(160, 20)
        Me.txtDescription1.TabIndex = 5
        '
        'lblDescription2
        '
        Me.lblDescription2.Location = New System.Drawing.Point(6, 110)
        Me.lblDescription2.Name = "lblDescription2"
        Me.lblDescription2.Size = New System.Drawing.Size(300, 30)
        Me.lblDescription2.TabIndex = 6
        Me.lblDescription2.Text = "3 Address or legal description (line 2)"
        '
        'txtDescription2
        '
        Me.txtDescription2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription2.Location = New System.Drawing.Point(310, 114)
        Me.txtDescription2.MaxLength = 40
        Me.txtDescription2.Name = "txtDescription2"
        Me.txtDescription2.Size = New System.Drawing.Size(160, 20)
        Me.txtDescription2.TabIndex = 7
        '
        'lblDescription3
        '
        Me.lblDescription3.Location = New System.Drawing.Point(6, 144)
        Me.lblDescription3.Name = "lblDescription3"
        Me.lblDescription3.Size = New System.Drawing.Size(300, 30)
        Me.lblDescription3.TabIndex = 8
        Me.lblDescription3.Text = "3 Address or legal description (line 3)"
        '
        'txtDescription3
        '
        Me.txtDescription3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription3.Location = New System.Drawing.Point(310, 148)
        Me.txtDescription3.MaxLength = 40
        Me.txtDescription3.Name = "txtDescription3"
        Me.txtDescription3.Size = New System.Drawing.Size(160, 20)
        Me.txtDescription3.TabIndex = 9
        '
        'chkIsServices
        '
        Me.chkIsServices.Location = New System.Drawing.Point(6, 178)
        Me.chkIsServices.Name = "chkIsServices"
        Me.chkIsServices.Size = New System.Drawing.Size(470, 30)
        Me.chkIsServices.TabIndex = 10
        Me.chkIsServices.Text = "4 The transferor received or will receive property or services as part of the consideration"
        Me.chkIsServices.UseVisualStyleBackColor = True
        '
        'chkIsForeigner
        '
        Me.chkIsForeigner.Location = New System.Drawing.Point(6, 212)
        Me.chkIsForeigner.Name = "chkIsForeigner"
        Me.chkIsForeigner.Size = New System.Drawing.Size(470, 30)
        Me.chkIsForeigner.TabIndex = 11
        Me.chkIsForeigner.Text = "5 The transferor is a foreign person"
        Me.chkIsForeigner.UseVisualStyleBackColor = True
        '
        'lblAmtRealEstateTax
        '
        Me.lblAmtRealEstateTax.Location = New System.Drawing.Point(6, 246)
        Me.lblAmtRealEstateTax.Name = "lblAmtRealEstateTax"
        Me.lblAmtRealEstateTax.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtRealEstateTax.TabIndex = 12
        Me.lblAmtRealEstateTax.Text = "6 Buyer's part of real estate tax"
        '
        'txtAmtRealEstateTax
        '
        Me.txtAmtRealEstateTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtRealEstateTax.Location = New System.Drawing.Point(310, 250)
        Me.txtAmtRealEstateTax.MaxLength = 16
        Me.txtAmtRealEstateTax.Name = "txtAmtRealEstateTax"
        Me.txtAmtRealEstateTax.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtRealEstateTax.TabIndex = 13
        Me.txtAmtRealEstateTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblClosingDate)
        Me.pnlBoxes.Controls.Add(Me.txtClosingDate)
        Me.pnlBoxes.Controls.Add(Me.lblAmtGrossProceeds)
        Me.pnlBoxes.Controls.Add(Me.txtAmtGrossProceeds)
        Me.pnlBoxes.Controls.Add(Me.lblDescription1)
        Me.pnlBoxes.Controls.Add(Me.txtDescription1)
        Me.pnlBoxes.Controls.Add(Me.lblDescription2)
        Me.pnlBoxes.Controls.Add(Me.txtDescription2)
        Me.pnlBoxes.Controls.Add(Me.lblDescription3)
        Me.pnlBoxes.Controls.Add(Me.txtDescription3)
        Me.pnlBoxes.Controls.Add(Me.chkIsServices)
        Me.pnlBoxes.Controls.Add(Me.chkIsForeigner)
        Me.pnlBoxes.Controls.Add(Me.lblAmtRealEstateTax)
        Me.pnlBoxes.Controls.Add(Me.txtAmtRealEstateTax)
        '
        'IrsForm1099Suc
        '
        Me.Name = "IrsForm1099Suc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
