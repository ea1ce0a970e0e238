Partial Class IrsForm1098Uc
    Inherits IrsFormRecipientUc

    Public WithEvents lblAmtMortgageInterest As Label
    Public WithEvents txtAmtMortgageInterest As TextBox
    Public WithEvents lblAmtOutstanding As Label
    Public WithEvents txtAmtOutstanding As TextBox
    Public WithEvents lblOriginationDate As Label
    Public WithEvents txtOriginationDate As TextBox
    Public WithEvents lblAmtOverPaid As Label
    Public WithEvents txtAmtOverPaid As TextBox
    Public WithEvents lblAmtInsurance As Label
    Public WithEvents txtAmtInsurance As TextBox
    Public WithEvents lblAmtPointPaid As Label
    Public WithEvents txtAmtPointPaid As TextBox
    Public WithEvents chkIsSameAddress As CheckBox
    Public WithEvents lblPropertyAddress1 As Label
    Public WithEvents txtPropertyAddress1 As TextBox
    Public WithEvents lblPropertyAddress2 As Label
    Public WithEvents txtPropertyAddress2 As TextBox
    Public WithEvents lblPropertyAddress3 As Label
    Public WithEvents txtPropertyAddress3 As TextBox
    Public WithEvents lblPropertyDesc1 As Label
    Public WithEvents txtPropertyDesc1 As TextBox
    Public WithEvents lblPropertyDesc2 As Label
    Public WithEvents txtPropertyDesc2 As TextBox
    Public WithEvents lblPropertyDesc3 As Label
    Public WithEvents txtPropertyDesc3 As TextBox
    Public WithEvents lblPropertyDesc4 As Label
    Public WithEvents txtPropertyDesc4 As TextBox
    Public WithEvents lblNumberOfMortgage As Label
    Public WithEvents txtNumberOfMortgage As TextBox
    Public WithEvents lblOther1 As Label
    Public WithEvents txtOther1 As TextBox
    Public WithEvents lblOther2 As Label
    Public WithEvents txtOther2 As TextBox
    Public WithEvents lblAcquisitionDate As Label
    Public WithEvents txtAcquisitionDate As TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblAmtMortgageInterest = New System.Windows.Forms.Label()
        Me.txtAmtMortgageInterest = New System.Windows.Forms.TextBox()
        Me.lblAmtOutstanding = New System.Windows.Forms.Label()
        Me.txtAmtOutstanding = New System.Windows.Forms.TextBox()
        Me.lblOriginationDate = New System.Windows.Forms.Label()
        Me.txtOriginationDate = New System.Windows.Forms.TextBox()
        Me.lblAmtOverPaid = New System.Windows.Forms.Label()
        Me.txtAmtOverPaid = New System.Windows.Forms.TextBox()
        Me.lblAmtInsurance = New System.Windows.Forms.Label()
        Me.txtAmtInsurance = New System.Windows.Forms.TextBox()
        Me.lblAmtPointPaid = New System.Windows.Forms.Label()
        Me.txtAmtPointPaid = New System.Windows.Forms.TextBox()
        Me.chkIsSameAddress = New System.Windows.Forms.CheckBox()
        Me.lblPropertyAddress1 = New System.Windows.Forms.Label()
        Me.txtPropertyAddress1 = New System.Windows.Forms.TextBox()
        Me.lblPropertyAddress2 = New System.Windows.Forms.Label()
        Me.txtPropertyAddress2 = New System.Windows.Forms.TextBox()
        Me.lblPropertyAddress3 = New System.Windows.Forms.Label()
        Me.txtPropertyAddress3 = New System.Windows.Forms.TextBox()
        Me.lblPropertyDesc1 = New System.Windows.Forms.Label()
        Me.txtPropertyDesc1 = New System.Windows.Forms.TextBox()
        Me.lblPropertyDesc2 = New System.Windows.Forms.Label()
        Me.txtPropertyDesc2 = New System.Windows.Forms.TextBox()
        Me.lblPropertyDesc3 = New System.Windows.Forms.Label()
        Me.txtPropertyDesc3 = New System.Windows.Forms.TextBox()
        Me.lblPropertyDesc4 = New System.Windows.Forms.Label()
        Me.txtPropertyDesc4 = New System.Windows.Forms.TextBox()
        Me.lblNumberOfMortgage = New System.Windows.Forms.Label()
        Me.txtNumberOfMortgage = New System.Windows.Forms.TextBox()
        Me.lblOther1 = New System.Windows.Forms.Label()
        Me.txtOther1 = New System.Windows.Forms.TextBox()
        Me.lblOther2 = New System.Windows.Forms.Label()
        Me.txtOther2 = New System.Windows.Forms.TextBox()
        Me.lblAcquisitionDate = New System.Windows.Forms.Label()
        Me.txtAcquisitionDate = New System.Windows.Forms.TextBox()
        Me.pnlBoxes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAmtMortgageInterest
        '
        Me.lblAmtMortgageInterest.Location = New System.Drawing.Point(6, 8)
        Me.lblAmtMortgageInterest.Name = "lblAmtMortgageInterest"
        Me.lblAmtMortgageInterest.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtMortgageInterest.TabIndex = 0
        Me.lblAmtMortgageInterest.Text = "1 Mortgage interest received from payer(s)/borrower(s)"
        '
        'txtAmtMortgageInterest
        '
        Me.txtAmtMortgageInterest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtMortgageInterest.Location = New System.Drawing.Point(310, 12)
        Me.txtAmtMortgageInterest.MaxLength = 16
        Me.txtAmtMortgageInterest.Name = "txtAmtMortgageInterest"
        Me.txtAmtMortgageInterest.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtMortgageInterest.TabIndex = 1
        Me.txtAmtMortgageInterest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtOutstanding
        '
        Me.lblAmtOutstanding.Location = New System.Drawing.Point(6, 42)
        Me.lblAmtOutstanding.Name = "lblAmtOutstanding"
        Me.lblAmtOutstanding.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtOutstanding.TabIndex = 2
        Me.lblAmtOutstanding.Text = "2 Outstanding mortgage principal"
        '
        'txtAmtOutstanding
        '
        Me.txtAmtOutstanding.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtOutstanding.Location = New System.Drawing.Point(310, 46)
        Me.txtAmtOutstanding.MaxLength = 16
        Me.txtAmtOutstanding.Name = "txtAmtOutstanding"
        Me.txtAmtOutstanding.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtOutstanding.TabIndex = 3
        Me.txtAmtOutstanding.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOriginationDate
        '
        Me.lblOriginationDate.Location = New System.Drawing.Point(6, 76)
        Me.lblOriginationDate.Name = "lblOriginationDate"
        Me.lblOriginationDate.Size = New System.Drawing.Size(300, 30)
        Me.lblOriginationDate.TabIndex = 4
        Me.lblOriginationDate.Text = "3 Mortgage origination date"
        '
        'txtOriginationDate
        '
        Me.txtOriginationDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOriginationDate.Location = New System.Drawing.Point(310, 80)
        Me.txtOriginationDate.MaxLength = 10
        Me.txtOriginationDate.Name = "txtOriginationDate"
        Me.txtOriginationDate.Size = New System.Drawing.Size(160, 20)
        Me.txtOriginationDate.TabIndex = 5
        '
        'lblAmtOverPaid
        '
        Me.lblAmtOverPaid.Location = New System.Drawing.Point(6, 110)
        Me.lblAmtOverPaid.Name = "lblAmtOverPaid"
        Me.lblAmtOverPaid.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtOverPaid.TabIndex = 6
        Me.lblAmtOverPaid.Text = "4 Refund of overpaid interest"
        '
        'txtAmtOverPaid
        '
        Me.txtAmtOverPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtOverPaid.Location = New System.Drawing.Point(310, 114)
        Me.txtAmtOverPaid.MaxLength = 16
        Me.txtAmtOverPaid.Name = "txtAmtOverPaid"
        Me.txtAmtOverPaid.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtOverPaid.TabIndex = 7
        Me.txtAmtOverPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtInsurance
        '
        Me.lblAmtInsurance.Location = New System.Drawing.Point(6, 144)
        Me.lblAmtInsurance.Name = "lblAmtInsurance"
        Me.lblAmtInsurance.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtInsurance.TabIndex = 8
        Me.lblAmtInsurance.Text = "5 Mortgage insurance premiums"
        '
        'txtAmtInsurance
        '
        Me.txtAmtInsurance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtInsurance.Location = New System.Drawing.Point(310, 148)
        Me.txtAmtInsurance.MaxLength = 16
        Me.txtAmtInsurance.Name = "txtAmtInsurance"
        Me.txtAmtInsurance.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtInsurance.TabIndex = 9
        Me.txtAmtInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtPointPaid
        '
        Me.lblAmtPointPaid.Location = New System.Drawing.Point(6, 178)
        Me.lblAmtPointPaid.Name = "lblAmtPointPaid"
        Me.lblAmtPointPaid.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtPointPaid.TabIndex = 10
        Me.lblAmtPointPaid.Text = "6 Points paid on purchase of principal residence"
        '
        'txtAmtPointPaid
        '
        Me.txtAmtPointPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtPointPaid.Location = New System.Drawing.Point(310, 182)
        Me.txtAmtPointPaid.MaxLength = 16
        Me.txtAmtPointPaid.Name = "txtAmtPointPaid"
        Me.txtAmtPointPaid.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtPointPaid.TabIndex = 11
        Me.txtAmtPointPaid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkIsSameAddress
        '
        Me.chkIsSameAddress.Location = New System.Drawing.Point(6, 212)
        Me.chkIsSameAddress.Name = "chkIsSameAddress"
        Me.chkIsSameAddress.Size = New System.Drawing.Size(470, 30)
        Me.chkIsSameAddress.TabIndex = 12
        Me.chkIsSameAddress.Text = "7 The address of the property securing the mortgage is the same as the payer's/borrower's"
        Me.chkIsSameAddress.UseVisualStyleBackColor = True
        '
        'lblPropertyAddress1
        '
        Me.lblPropertyAddress1.Location = New System.Drawing.Point(6, 246)
        Me.lblPropertyAddress1.Name = "lblPropertyAddress1"
        Me.lblPropertyAddress1.Size = New System.Drawing.Size(300, 30)
        Me.lblPropertyAddress1.TabIndex = 13
        Me.lblPropertyAddress1.Text = "8 Address of property securing mortgage (line 1)"
        '
        'txtPropertyAddress1
        '
        Me.txtPropertyAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPropertyAddress1.Location = New System.Drawing.Point(310, 250)
        Me.txtPropertyAddress1.MaxLength = 40
        Me.txtPropertyAddress1.Name = "txtPropertyAddress1"
        Me.txtPropertyAddress1.Size = New System.Drawing.Size(160, 20)
        Me.txtPropertyAddress1.TabIndex = 14
        '
        'lblPropertyAddress2
        '
        Me.lblPropertyAddress2.Location = New System.Drawing.Point(6, 280)
        Me.lblPropertyAddress2.Name = "lblPropertyAddress2"
        Me.lblPropertyAddress2.Size = New System.Drawing.Size(300, 30)
        Me.lblPropertyAddress2.TabIndex = 15
        Me.lblPropertyAddress2.Text = "8 Address (line 2)"
        '
        'txtPropertyAddress2
        '
        Me.txtPropertyAddress2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPropertyAddress2.Location = New System.Drawing.Point(310, 284)
        Me.txtPropertyAddress2.MaxLength = 40
        Me.txtPropertyAddress2.Name = "txtPropertyAddress2"
        Me.txtPropertyAddress2.Size = New System.Drawing.Size(160, 20)
        Me.txtPropertyAddress2.TabIndex = 16
        '
        'lblPropertyAddress3
        '
        Me.lblPropertyAddress3.Location = New System.Drawing.Point(6, 314)
        Me.lblPropertyAddress3.Name = "lblPropertyAddress3"
        Me.lblPropertyAddress3.Size = New System.Drawing.Size(300, 30)
        Me.lblPropertyAddress3.TabIndex = 17
        Me.lblPropertyAddress3.Text = "8 Address (line 3)"
        '
        'txtPropertyAddress3
        '
        Me.txtPropertyAddress3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPropertyAddress3.Location = New System.Drawing.Point(310, 318)
        Me.txtPropertyAddress3.MaxLength = 40
        Me.txtPropertyAddress3.Name = "txtPropertyAddress3"
        Me.txtPropertyAddress3.Size = New System.Drawing.Size(160, 20)
        Me.txtPropertyAddress3.TabIndex = 18
        '
        'lblPropertyDesc1
        '
        Me.lblPropertyDesc1.Location = New System.Drawing.Point(6, 348)
        Me.lblPropertyDesc1.Name = "lblPropertyDesc1"
        Me.lblPropertyDesc1.Size = New System.Drawing.Size(300, 30)
        Me.lblPropertyDesc1.TabIndex = 19
        Me.lblPropertyDesc1.Text = "8 Description of property (line 1)"
        '
        'txtPropertyDesc1
        '
        Me.txtPropertyDesc1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPropertyDesc1.Location = New System.Drawing.Point(310, 352)
        Me.txtPropertyDesc1.MaxLength = 40
        Me.txtPropertyDesc1.Name = "txtPropertyDesc1"
        Me.txtPropertyDesc1.Size = New System.Drawing.Size(160, 20)
        Me.txtPropertyDesc1.TabIndex = 20
        '
        'lblPropertyDesc2
        '
        Me.lblPropertyDesc2.Location = New System.Drawing.Point(6, 382)
        Me.lblPropertyDesc2.Name = "lblPropertyDesc2"
        Me.lblPropertyDesc2.Size = New System.Drawing.Size(300, 30)
        Me.lblPropertyDesc2.TabIndex = 21
        Me.lblPropertyDesc2.Text = "8 Description (line 2)"
        '
        'txtPropertyDesc2
        '
        Me.txtPropertyDesc2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPropertyDesc2.Location = New System.Drawing.Point(310, 386)
        Me.txtPropertyDesc2.MaxLength = 40
        Me.txtPropertyDesc2.Name = "txtPropertyDesc2"
        Me.txtPropertyDesc2.Size = New System.Drawing.Size(160, 20)
        Me.txtPropertyDesc2.TabIndex = 22
        '
        'lblPropertyDesc3
        '
        Me.lblPropertyDesc3.Location = New System.Drawing.Point(6, 416)
        Me.lblPropertyDesc3.Name = "lblPropertyDesc3"
        Me.lblPropertyDesc3.Size = New System.Drawing.Size(300, 30)
        Me.lblPropertyDesc3.TabIndex = 23
        Me.lblPropertyDesc3.Text = "8 Description (line 3)"
        '
        'txtPropertyDesc3
        '
        Me.txtPropertyDesc3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPropertyDesc3.Location = New System.Drawing.Point(310, 420)
        Me.txtPropertyDesc3.MaxLength = 40
        Me.txtPropertyDesc3.Name = "txtPropertyDesc3"
        Me.txtPropertyDesc3.Size = New System.Drawing.Size(160, 20)
        Me.txtPropertyDesc3.TabIndex = 24
        '
        'lblPropertyDesc4
        '
        Me.lblPropertyDesc4.Location = New System.Drawing.Point(6, 450)
        Me.lblPropertyDesc4.Name = "lblPropertyDesc4"
        Me.lblPropertyDesc4.Size = New System.Drawing.Size(300, 30)
        Me.lblPropertyDesc4.TabIndex = 25
        Me.lblPropertyDesc4.Text = "8 Description (line 4)"
        '
        'txtPropertyDesc4
        '
        Me.txtPropertyDesc4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPropertyDesc4.Location = New System.Drawing.Point(310, 454)
        Me.txtPropertyDesc4.MaxLength = 40
        Me.txtPropertyDesc4.Name = "txtPropertyDesc4"
        Me.txtPropertyDesc4.Size = New System.Drawing.Size(160, 20)
        Me.txtPropertyDesc4.TabIndex = 26
        '
        'lblNumberOfMortgage
        '
        Me.lblNumberOfMortgage.Location = New System.Drawing.Point(6, 484)
        Me.lblNumberOfMortgage.Name = "lblNumberOfMortgage"
        Me.lblNumberOfMortgage.Size = New System.Drawing.Size(300, 30)
        Me.lblNumberOfMortgage.TabIndex = 27
        Me.lblNumberOfMortgage.Text = "9 Number of properties securing the mortgage"
        '
        'txtNumberOfMortgage
        '
        Me.txtNumberOfMortgage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNumberOfMortgage.Location = New System.Drawing.Point(310, 488)
        Me.txtNumberOfMortgage.MaxLength = 9
        Me.txtNumberOfMortgage.Name = "txtNumberOfMortgage"
        Me.txtNumberOfMortgage.Size = New System.Drawing.Size(160, 20)
        Me.txtNumberOfMortgage.TabIndex = 28
        Me.txtNumberOfMortgage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOther1
        '
        Me.lblOther1.Location = New System.Drawing.Point(6, 518)
        Me.lblOther1.Name = "lblOther1"
        Me.lblOther1.Size = New System.Drawing.Size(300, 30)
        Me.lblOther1.TabIndex = 29
        Me.lblOther1.Text = "10 Other (line 1)"
        '
        'txtOther1
        '
        Me.txtOther1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOther1.Location = New System.Drawing.Point(310, 522)
        Me.txtOther1.MaxLength = 40
        Me.txtOther1.Name = "txtOther1"
        Me.txtOther1.Size = New System.Drawing.Size(160, 20)
        Me.txtOther1.TabIndex = 30
        '
        'lblOther2
        '
        Me.lblOther2.Location = New System.Drawing.Point(6, 552)
        Me.lblOther2.Name = "lblOther2"
        Me.lblOther2.Size = New System.Drawing.Size(300, 30)
        Me.lblOther2.TabIndex = 31
        Me.lblOther2.Text = "10 Other (line 2)"
        '
        'txtOther2
        '
        Me.txtOther2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOther2.Location = New System.Drawing.Point(310, 556)
        Me.txtOther2.MaxLength = 40
        Me.txtOther2.Name = "txtOther2"
        Me.txtOther2.Size = New System.Drawing.Size(160, 20)
        Me.txtOther2.TabIndex = 32
        '
        'lblAcquisitionDate
        '
        Me.lblAcquisitionDate.Location = New System.Drawing.Point(6, 586)
        Me.lblAcquisitionDate.Name = "lblAcquisitionDate"
        Me.lblAcquisitionDate.Size = New System.Drawing.Size(300, 30)
        Me.lblAcquisitionDate.TabIndex = 33
        Me.lblAcquisitionDate.Text = "11 Mortgage acquisition date"
        '
        'txtAcquisitionDate
        '
        Me.txtAcquisitionDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAcquisitionDate.Location = New System.Drawing.Point(310, 590)
        Me.txtAcquisitionDate.MaxLength = 10
        Me.txtAcquisitionDate.Name = "txtAcquisitionDate"
        Me.txtAcquisitionDate.Size = New System.Drawing.Size(160, 20)
        Me.txtAcquisitionDate.TabIndex = 34
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblAmtMortgageInterest)
        Me.pnlBoxes.Controls.Add(Me.txtAmtMortgageInterest)
        Me.pnlBoxes.Controls.Add(Me.lblAmtOutstanding)
        Me.pnlBoxes.Controls.Add(Me.txtAmtOutstanding)
        Me.pnlBoxes.Controls.Add(Me.lblOriginationDate)
        Me.pnlBoxes.Controls.Add(Me.txtOriginationDate)
        Me.pnlBoxes.Controls.Add(Me.lblAmtOverPaid)
        Me.pnlBoxes.Controls.Add(Me.txtAmtOverPaid)
        Me.pnlBoxes.Controls.Add(Me.lblAmtInsurance)
        Me.pnlBoxes.Controls.Add(Me.txtAmtInsurance)
        Me.pnlBoxes.Controls.Add(Me.lblAmtPointPaid)
        Me.pnlBoxes.Controls.Add(Me.txtAmtPointPaid)
        Me.pnlBoxes.Controls.Add(Me.chkIsSameAddress)
        Me.pnlBoxes.Controls.Add(Me.lblPropertyAddress1)
        Me.pnlBoxes.Controls.Add(Me.txtPropertyAddress1)
        Me.pnlBoxes.Controls.Add(Me.lblPropertyAddress2)
        Me.pnlBoxes.Controls.Add(Me.txtPropertyAddress2)
        Me.pnlBoxes.Controls.Add(Me.lblPropertyAddress3)
        Me.pnlBoxes.Controls.Add(Me.txtPropertyAddress3)
        Me.pnlBoxes.Controls.Add(Me.lblPropertyDesc1)
        Me.pnlBoxes.Controls.Add(Me.txtPropertyDesc1)
        Me.pnlBoxes.Controls.Add(Me.lblPropertyDesc2)
        Me.pnlBoxes.Controls.Add(Me.txtPropertyDesc2)
        Me.pnlBoxes.Controls.Add(Me.lblPropertyDesc3)
        Me.pnlBoxes.Controls.Add(Me.txtPropertyDesc3)
        Me.pnlBoxes.Controls.Add(Me.lblPropertyDesc4)
        Me.pnlBoxes.Controls.Add(Me.txtPropertyDesc4)
        Me.pnlBoxes.Controls.Add(Me.lblNumberOfMortgage)
        Me.pnlBoxes.Controls.Add(Me.txtNumberOfMortgage)
        Me.pnlBoxes.Controls.Add(Me.lblOther1)
        Me.pnlBoxes.Controls.Add(Me.txtOther1)
        Me.pnlBoxes.Controls.Add(Me.lblOther2)
        Me.pnlBoxes.Controls.Add(Me.txtOther2)
        Me.pnlBoxes.Controls.Add(Me.lblAcquisitionDate)
        Me.pnlBoxes.Controls.Add(Me.txtAcquisitionDate)
        '
        'IrsForm1098Uc
        '
        Me.Name = "IrsForm1098Uc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
