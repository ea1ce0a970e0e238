Partial Class IrsForm1099OidUc
    Inherits IrsFormRecipientUc

    Public WithEvents lblAmtOriginalIssue As Label
    Public WithEvents txtAmtOriginalIssue As TextBox
    Public WithEvents lblAmtPeriodicInterest As Label
    Public WithEvents txtAmtPeriodicInterest As TextBox
    Public WithEvents lblAmtEarlyWithdrawal As Label
    Public WithEvents txtAmtEarlyWithdrawal As TextBox
    Public WithEvents lblAmtFederalTax As Label
    Public WithEvents txtAmtFederalTax As TextBox
    Public WithEvents lblAmtMaketDiscount As Label
    Public WithEvents txtAmtMaketDiscount As TextBox
    Public WithEvents lblAmtAcquisition As Label
    Public WithEvents txtAmtAcquisition As TextBox
    Public WithEvents lblDescription As Label
    Public WithEvents txtDescription As TextBox
    Public WithEvents lblAmtUsTreasury As Label
    Public WithEvents txtAmtUsTreasury As TextBox
    Public WithEvents lblAmtInvestment As Label
    Public WithEvents txtAmtInvestment As TextBox
    Public WithEvents lblAmtBondPremium As Label
    Public WithEvents txtAmtBondPremium As TextBox
    Public WithEvents lblAmtTaxExemptOid As Label
    Public WithEvents txtAmtTaxExemptOid As TextBox
    Public WithEvents chkIsFATCA As CheckBox
    Public WithEvents chkIsSecondTaxIdNoted As CheckBox
    Public WithEvents lblState1 As Label
    Public WithEvents txtState1 As TextBox
    Public WithEvents lblStateIdNo1 As Label
    Public WithEvents txtStateIdNo1 As TextBox
    Public WithEvents lblStateTaxWithheld1 As Label
    Public WithEvents txtStateTaxWithheld1 As TextBox
    Public WithEvents lblState2 As Label
    Public WithEvents txtState2 As TextBox
    Public WithEvents lblStateIdNo2 As Label
    Public WithEvents txtStateIdNo2 As TextBox
    Public WithEvents lblStateTaxWithheld2 As Label
    Public WithEvents txtStateTaxWithheld2 As TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblAmtOriginalIssue = New System.Windows.Forms.Label()
        Me.txtAmtOriginalIssue = New System.Windows.Forms.TextBox()
        Me.lblAmtPeriodicInterest = New System.Windows.Forms.Label()
        Me.txtAmtPeriodicInterest = New System.Windows.Forms.TextBox()
        Me.lblAmtEarlyWithdrawal = New System.Windows.Forms.Label()
        Me.txtAmtEarlyWithdrawal = New System.Windows.Forms.TextBox()
        Me.lblAmtFederalTax = New System.Windows.Forms.Label()
        Me.txtAmtFederalTax = New System.Windows.Forms.TextBox()
        Me.lblAmtMaketDiscount = New System.Windows.Forms.Label()
        Me.txtAmtMaketDiscount = New System.Windows.Forms.TextBox()
        Me.lblAmtAcquisition = New System.Windows.Forms.Label()
        Me.txtAmtAcquisition = New System.Windows.Forms.TextBox()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.lblAmtUsTreasury = New System.Windows.Forms.Label()
        Me.txtAmtUsTreasury = New System.Windows.Forms.TextBox()
        Me.lblAmtInvestment = New System.Windows.Forms.Label()
        Me.txtAmtInvestment = New System.Windows.Forms.TextBox()
        Me.lblAmtBondPremium = New System.Windows.Forms.Label()
        Me.txtAmtBondPremium = New System.Windows.Forms.TextBox()
        Me.lblAmtTaxExemptOid = New System.Windows.Forms.Label()
        Me.txtAmtTaxExemptOid = New System.Windows.Forms.TextBox()
        Me.chkIsFATCA = New System.Windows.Forms.CheckBox()
        Me.chkIsSecondTaxIdNoted = New System.Windows.Forms.CheckBox()
        Me.lblState1 = New System.Windows.Forms.Label()
        Me.txtState1 = New System.Windows.Forms.TextBox()
        Me.lblStateIdNo1 = New System.Windows.Forms.Label()
        Me.txtStateIdNo1 = New System.Windows.Forms.TextBox()
        Me.lblStateTaxWithheld1 = New System.Windows.Forms.Label()
        Me.txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.lblState2 = New System.Windows.Forms.Label()
        Me.txtState2 = New System.Windows.Forms.TextBox()
        Me.lblStateIdNo2 = New System.Windows.Forms.Label()
        Me.txtStateIdNo2 = New System.Windows.Forms.TextBox()
        Me.lblStateTaxWithheld2 = New System.Windows.Forms.Label()
        Me.txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
        Me.pnlBoxes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAmtOriginalIssue
        '
        Me.lblAmtOriginalIssue.Location = New System.Drawing.Point(6, 8)
        Me.lblAmtOriginalIssue.Name = "lblAmtOriginalIssue"
        Me.lblAmtOriginalIssue.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtOriginalIssue.TabIndex = 0
        Me.lblAmtOriginalIssue.Text = "1 Original issue discount"
        '
        'txtAmtOriginalIssue
        '
        Me.txtAmtOriginalIssue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtOriginalIssue.Location = New System.Drawing.Point(310, 12)
        Me.txtAmtOriginalIssue.MaxLength = 16
        Me.txtAmtOriginalIssue.Name = "txtAmtOriginalIssue"
        Me.txtAmtOriginalIssue.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtOriginalIssue.TabIndex = 1
        Me.txtAmtOriginalIssue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtPeriodicInterest
        '
        Me.lblAmtPeriodicInterest.Location = New System.Drawing.Point(6, 42)
        Me.lblAmtPeriodicInterest.Name = "lblAmtPeriodicInterest"
        Me.lblAmtPeriodicInterest.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtPeriodicInterest.TabIndex = 2
        Me.lblAmtPeriodicInterest.Text = "2 Other periodic interest"
        '
        'txtAmtPeriodicInterest
        '
        Me.txtAmtPeriodicInterest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtPeriodicInterest.Location = New System.Drawing.Point(310, 46)
        Me.txtAmtPeriodicInterest.MaxLength = 16
        Me.txtAmtPeriodicInterest.Name = "txtAmtPeriodicInterest"
        Me.txtAmtPeriodicInterest.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtPeriodicInterest.TabIndex = 3
        Me.txtAmtPeriodicInterest.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtEarlyWithdrawal
        '
        Me.lblAmtEarlyWithdrawal.Location = New System.Drawing.Point(6, 76)
        Me.lblAmtEarlyWithdrawal.Name = "lblAmtEarlyWithdrawal"
        Me.lblAmtEarlyWithdrawal.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtEarlyWithdrawal.TabIndex = 4
        Me.lblAmtEarlyWithdrawal.Text = "3 Early withdrawal penalty"
        '
        'txtAmtEarlyWithdrawal
        '
        Me.txtAmtEarlyWithdrawal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtEarlyWithdrawal.Location = New System.Drawing.Point(310, 80)
        Me.txtAmtEarlyWithdrawal.MaxLength = 16
        Me.txtAmtEarlyWithdrawal.Name = "txtAmtEarlyWithdrawal"
        Me.txtAmtEarlyWithdrawal.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtEarlyWithdrawal.TabIndex = 5
        Me.txtAmtEarlyWithdrawal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtFederalTax
        '
        Me.lblAmtFederalTax.Location = New System.Drawing.Point(6, 110)
        Me.lblAmtFederalTax.Name = "lblAmtFederalTax"
        Me.lblAmtFederalTax.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtFederalTax.TabIndex = 6
        Me.lblAmtFederalTax.Text = "4 Federal income tax withheld"
        '
        'txtAmtFederalTax
        '
        Me.txtAmtFederalTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFederalTax.Location = New System.Drawing.Point(310, 114)
        Me.txtAmtFederalTax.MaxLength = 16
        Me.txtAmtFederalTax.Name = "txtAmtFederalTax"
        Me.txtAmtFederalTax.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtFederalTax.TabIndex = 7
        Me.txtAmtFederalTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtMaketDiscount
        '
        Me.lblAmtMaketDiscount.Location = New System.Drawing.Point(6, 144)
        Me.lblAmtMaketDiscount.Name = "lblAmtMaketDiscount"
        Me.lblAmtMaketDiscount.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtMaketDiscount.TabIndex = 8
        Me.lblAmtMaketDiscount.Text = "5 Market discount"
        '
        'txtAmtMaketDiscount
        '
        Me.txtAmtMaketDiscount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtMaketDiscount.Location = New System.Drawing.Point(310, 148)
        Me.txtAmtMaketDiscount.MaxLength = 16
        Me.txtAmtMaketDiscount.Name = "txtAmtMaketDiscount"
        Me.txtAmtMaketDiscount.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtMaketDiscount.TabIndex = 9
        Me.txtAmtMaketDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtAcquisition
        '
        Me.lblAmtAcquisition.Location = New System.Drawing.Point(6, 178)
        Me.lblAmtAcquisition.Name = "lblAmtAcquisition"
        Me.lblAmtAcquisition.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtAcquisition.TabIndex = 10
        Me.lblAmtAcquisition.Text = "6 Acquisition premium"
        '
        'txtAmtAcquisition
        '
        Me.txtAmtAcquisition.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtAcquisition.Location = New System.Drawing.Point(310, 182)
        Me.txtAmtAcquisition.MaxLength = 16
        Me.txtAmtAcquisition.Name = "txtAmtAcquisition"
        Me.txtAmtAcquisition.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtAcquisition.TabIndex = 11
        Me.txtAmtAcquisition.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(6, 212)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(300, 30)
        Me.lblDescription.TabIndex = 12
        Me.lblDescription.Text = "7 Description"
        '
        'txtDescription
        '
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription.Location = New System.Drawing.Point(310, 216)
        Me.txtDescription.MaxLength = 40
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(160, 20)
        Me.txtDescription.TabIndex = 13
        '
        'lblAmtUsTreasury
        '
        Me.lblAmtUsTreasury.Location = New System.Drawing.Point(6, 246)
        Me.lblAmtUsTreasury.Name = "lblAmtUsTreasury"
        Me.lblAmtUsTreasury.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtUsTreasury.TabIndex = 14
        Me.lblAmtUsTreasury.Text = "8 Original issue discount on U.S. Treasury obligations"
        '
        'txtAmtUsTreasury
        '
        Me.txtAmtUsTreasury.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtUsTreasury.Location = New System.Drawing.Point(310, 250)
        Me.txtAmtUsTreasury.MaxLength = 16
        Me.txtAmtUsTreasury.Name = "txtAmtUsTreasury"
        Me.txtAmtUsTreasury.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtUsTreasury.TabIndex = 15
        Me.txtAmtUsTreasury.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtInvestment
        '
        Me.lblAmtInvestment.Location = New System.Drawing.Point(6, 280)
        Me.lblAmtInvestment.Name = "lblAmtInvestment"
        Me.lblAmtInvestment.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtInvestment.TabIndex = 16
        Me.lblAmtInvestment.Text = "9 Investment expenses"
        '
        'txtAmtInvestment
        '
        Me.txtAmtInvestment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtInvestment.Location = New System.Drawing.Point(310, 284)
        Me.txtAmtInvestment.MaxLength = 16
        Me.txtAmtInvestment.Name = "txtAmtInvestment"
        Me.txtAmtInvestment.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtInvestment.TabIndex = 17
        Me.txtAmtInvestment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtBondPremium
        '
        Me.lblAmtBondPremium.Location = New System.Drawing.Point(6, 314)
        Me.lblAmtBondPremium.Name = "lblAmtBondPremium"
        Me.lblAmtBondPremium.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtBondPremium.TabIndex = 18
        Me.lblAmtBondPremium.Text = "10 Bond premium"
        '
        'txtAmtBondPremium
        '
        Me.txtAmtBondPremium.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtBondPremium.Location = New System.Drawing.Point(310, 318)
        Me.txtAmtBondPremium.MaxLength = 16
        Me.txtAmtBondPremium.Name = "txtAmtBondPremium"
        Me.txtAmtBondPremium.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtBondPremium.TabIndex = 19
        Me.txtAmtBondPremium.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAmtTaxExemptOid
        '
        Me.lblAmtTaxExemptOid.Location = New System.Drawing.Point(6, 348)
        Me.lblAmtTaxExemptOid.Name = "lblAmtTaxExemptOid"
        Me.lblAmtTaxExemptOid.Size = New System.Drawing.Size(300, 30)
        Me.lblAmtTaxExemptOid.TabIndex = 20
        Me.lblAmtTaxExemptOid.Text = "11 Tax-exempt OID"
        '
        'txtAmtTaxExemptOid
        '
        Me.txtAmtTaxExemptOid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtTaxExemptOid.Location = New System.Drawing.Point(310, 352)
        Me.txtAmtTaxExemptOid.MaxLength = 16
        Me.txtAmtTaxExemptOid.Name = "txtAmtTaxExemptOid"
        Me.txtAmtTaxExemptOid.Size = New System.Drawing.Size(160, 20)
        Me.txtAmtTaxExemptOid.TabIndex = 21
        Me.txtAmtTaxExemptOid.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkIsFATCA
        '
        Me.chkIsFATCA.Location = New System.Drawing.Point(6, 382)
        Me.chkIsFATCA.Name = "chkIsFATCA"
        Me.chkIsFATCA.Size = New System.Drawing.Size(470, 30)
        Me.chkIsFATCA.TabIndex = 22
        Me.chkIsFATCA.Text = "FATCA filing requirement"
        Me.chkIsFATCA.UseVisualStyleBackColor = True
        '
        'chkIsSecondTaxIdNoted
        '
        Me.chkIsSecondTaxIdNoted.Location = New System.Drawing.Point(6, 416)
        Me.chkIsSecondTaxIdNoted.Name = "chkIsSecondTaxIdNoted"
        Me.chkIsSecondTaxIdNoted.Size = New System.Drawing.Size(470, 30)
        Me.chkIsSecondTaxIdNoted.TabIndex = 23
        Me.chkIsSecondTaxIdNoted.Text = "2nd TIN not."
        Me.chkIsSecondTaxIdNoted.UseVisualStyleBackColor = True
        '
        'lblState1
        '
        Me.lblState1.Location = New System.Drawing.Point(6, 450)
        Me.lblState1.Name = "lblState1"
        Me.lblState1.Size = New System.Drawing.Size(300, 30)
        Me.lblState1.TabIndex = 24
        Me.lblState1.Text = "12 State"
        '
        'txtState1
        '
        Me.txtState1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState1.Location = New System.Drawing.Point(310, 454)
        Me.txtState1.MaxLength = 2
        Me.txtState1.Name = "txtState1"
        Me.txtState1.Size = New System.Drawing.Size(160, 20)
        Me.txtState1.TabIndex = 25
        '
        'lblStateIdNo1
        '
        Me.lblStateIdNo1.Location = New System.Drawing.Point(6, 484)
        Me.lblStateIdNo1.Name = "lblStateIdNo1"
        Me.lblStateIdNo1.Size = New System.Drawing.Size(300, 30)
        Me.lblStateIdNo1.TabIndex = 26
        Me.lblStateIdNo1.Text = "13 State identification no."
        '
        'txtStateIdNo1
        '
        Me.txtStateIdNo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIdNo1.Location = New System.Drawing.Point(310, 488)
        Me.txtStateIdNo1.MaxLength = 20
        Me.txtStateIdNo1.Name = "txtStateIdNo1"
        Me.txtStateIdNo1.Size = New System.Drawing.Size(160, 20)
        Me.txtStateIdNo1.TabIndex = 27
        '
        'lblStateTaxWithheld1
        '
        Me.lblStateTaxWithheld1.Location = New System.Drawing.Point(6, 518)
        Me.lblStateTaxWithheld1.Name = "lblStateTaxWithheld1"
        Me.lblStateTaxWithheld1.Size = New System.Drawing.Size(300, 30)
        Me.lblStateTaxWithheld1.TabIndex = 28
        Me.lblStateTaxWithheld1.Text = "14 State tax withheld"
        '
        'txtStateTaxWithheld1
        '
        Me.txtStateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld1.Location = New System.Drawing.Point(310, 522)
        Me.txtStateTaxWithheld1.MaxLength = 16
        Me.txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        Me.txtStateTaxWithheld1.Size = New System.Drawing.Size(160, 20)
        Me.txtStateTaxWithheld1.TabIndex = 29
        Me.txtStateTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblState2
        '
        Me.lblState2.Location = New System.Drawing.Point(6, 552)
        Me.lblState2.Name = "lblState2"
        Me.lblState2.Size = New System.Drawing.Size(300, 30)
        Me.lblState2.TabIndex = 30
        Me.lblState2.Text = "12 State (second)"
        '
        'txtState2
        '
        Me.txtState2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState2.Location = New System.Drawing.Point(310, 556)
        Me.txtState2.MaxLength = 2
        Me.txtState2.Name = "txtState2"
        Me.txtState2.Size = New System.Drawing.Size(160, 20)
        Me.txtState2.TabIndex = 31
        '
        'lblStateIdNo2
        '
        Me.lblStateIdNo2.Location = New System.Drawing.Point(6, 586)
        Me.lblStateIdNo2.Name = "lblStateIdNo2"
        Me.lblStateIdNo2.Size = New System.Drawing.Size(300, 30)
        Me.lblStateIdNo2.TabIndex = 32
        Me.lblStateIdNo2.Text = "13 State identification no. (second)"
        '
        'txtStateIdNo2
        '
        Me.txtStateIdNo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIdNo2.Location = New System.Drawing.Point(310, 590)
        Me.txtStateIdNo2.MaxLength = 20
        Me.txtStateIdNo2.Name = "txtStateIdNo2"
        Me.txtStateIdNo2.Size = New System.Drawing.Size(160, 20)
        Me.txtStateIdNo2.TabIndex = 33
        '
        'lblStateTaxWithheld2
        '
        Me.lblStateTaxWithheld2.Location = New System.Drawing.Point(6, 620)
        Me.lblStateTaxWithheld2.Name = "lblStateTaxWithheld2"
        Me.lblStateTaxWithheld2.Size = New System.Drawing.Size(300, 30)
        Me.lblStateTaxWithheld2.TabIndex = 34
        Me.lblStateTaxWithheld2.Text = "14 State tax withheld (second)"
        '
        'txtStateTaxWithheld2
        '
        Me.txtStateTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld2.Location = New System.Drawing.Point(310, 624)
        Me.txtStateTaxWithheld2.MaxLength = 16
        Me.txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        Me.txtStateTaxWithheld2.Size = New System.Drawing.Size(160, 20)
        Me.txtStateTaxWithheld2.TabIndex = 35
        Me.txtStateTaxWithheld2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pnlBoxes
        '
        Me.pnlBoxes.Controls.Add(Me.lblAmtOriginalIssue)
        Me.pnlBoxes.Controls.Add(Me.txtAmtOriginalIssue)
        Me.pnlBoxes.Controls.Add(Me.lblAmtPeriodicInterest)
        Me.pnlBoxes.Controls.Add(Me.txtAmtPeriodicInterest)
        Me.pnlBoxes.Controls.Add(Me.lblAmtEarlyWithdrawal)
        Me.pnlBoxes.Controls.Add(Me.txtAmtEarlyWithdrawal)
        Me.pnlBoxes.Controls.Add(Me.lblAmtFederalTax)
        Me.pnlBoxes.Controls.Add(Me.txtAmtFederalTax)
        Me.pnlBoxes.Controls.Add(Me.lblAmtMaketDiscount)
        Me.pnlBoxes.Controls.Add(Me.txtAmtMaketDiscount)
        Me.pnlBoxes.Controls.Add(Me.lblAmtAcquisition)
        Me.pnlBoxes.Controls.Add(Me.txtAmtAcquisition)
        Me.pnlBoxes.Controls.Add(Me.lblDescription)
        Me.pnlBoxes.Controls.Add(Me.txtDescription)
        Me.pnlBoxes.Controls.Add(Me.lblAmtUsTreasury)
        Me.pnlBoxes.Controls.Add(Me.txtAmtUsTreasury)
        Me.pnlBoxes.Controls.Add(Me.lblAmtInvestment)
        Me.pnlBoxes.Controls.Add(Me.txtAmtInvestment)
        Me.pnlBoxes.Controls.Add(Me.lblAmtBondPremium)
        Me.pnlBoxes.Controls.Add(Me.txtAmtBondPremium)
        Me.pnlBoxes.Controls.Add(Me.lblAmtTaxExemptOid)
        Me.pnlBoxes.Controls.Add(Me.txtAmtTaxExemptOid)
        Me.pnlBoxes.Controls.Add(Me.chkIsFATCA)
        Me.pnlBoxes.Controls.Add(Me.chkIsSecondTaxIdNoted)
        Me.pnlBoxes.Controls.Add(Me.lblState1)
        Me.pnlBoxes.Controls.Add(Me.txtState1)
        Me.pnlBoxes.Controls.Add(Me.lblStateIdNo1)
        Me.pnlBoxes.Controls.Add(Me.txtStateIdNo1)
        Me.pnlBoxes.Controls.Add(Me.lblStateTaxWithheld1)
        Me.pnlBoxes.Controls.Add(Me.txtStateTaxWithheld1)
        Me.pnlBoxes.Controls.Add(Me.lblState2)
        Me.pnlBoxes.Controls.Add(Me.txtState2)
        Me.pnlBoxes.Controls.Add(Me.lblStateIdNo2)
        Me.pnlBoxes.Controls.Add(Me.txtStateIdNo2)
        Me.pnlBoxes.Controls.Add(Me.lblStateTaxWithheld2)
        Me.pnlBoxes.Controls.Add(Me.txtStateTaxWithheld2)
        '
        'IrsForm1099OidUc
        '
        Me.Name = "IrsForm1099OidUc"
        Me.pnlBoxes.ResumeLayout(False)
        Me.pnlBoxes.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
