Partial Class IrsForm1099PatrUc

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtAmtPatronage = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtAmtNonPatronage = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtAmtPerUnit = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtAmtFederalTax = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtAmtRedemption = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label24_5 = New System.Windows.Forms.Label()
        Me.Label24_8 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtAmtDomestic = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtQualifiedPayments = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtAmtInvestment = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtAmtWorkCredit = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtAmtAdjustment = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.chkIsSecondTaxIdNotice = New System.Windows.Forms.CheckBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtAmtOtherCredits = New System.Windows.Forms.TextBox()
        Me.txtOtherCredits = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.chkIsVoid)
        Me.Panel1.Controls.Add(Me.chkIsCorrected)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblFormYear)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lblInstruction)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(760, 48)
        Me.Panel1.TabIndex = 0
        '
        'chkIsVoid
        '
        Me.chkIsVoid.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsVoid.Location = New System.Drawing.Point(6, 4)
        Me.chkIsVoid.Name = "chkIsVoid"
        Me.chkIsVoid.Size = New System.Drawing.Size(60, 18)
        Me.chkIsVoid.TabIndex = 1
        Me.chkIsVoid.Text = "VOID"
        '
        'chkIsCorrected
        '
        Me.chkIsCorrected.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsCorrected.Location = New System.Drawing.Point(70, 4)
        Me.chkIsCorrected.Name = "chkIsCorrected"
        Me.chkIsCorrected.Size = New System.Drawing.Size(100, 18)
        Me.chkIsCorrected.TabIndex = 2
        Me.chkIsCorrected.Text = "CORRECTED"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(180, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Form 1099-PATR"
        '
        'lblFormYear
        '
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.Location = New System.Drawing.Point(292, 6)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.Size = New System.Drawing.Size(50, 16)
        Me.lblFormYear.TabIndex = 4
        Me.lblFormYear.Text = "2019"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(350, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(240, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Taxable Distributions Received From Cooperatives"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(600, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 28)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "OMB No. 1545-0118"
        '
        'lblInstruction
        '
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(665, 6)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(90, 16)
        Me.lblInstruction.TabIndex = 7
        Me.lblInstruction.Text = "Instructions"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(6, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(580, 14)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Click the payer's or the recipient's boxes to edit them."
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.txtFilerName)
        Me.Panel2.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel2.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel2.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel2.Controls.Add(Me.txtFilerPhone)
        Me.Panel2.Location = New System.Drawing.Point(0, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(380, 132)
        Me.Panel2.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(374, 27)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
        '
        'txtFilerName
        '
        Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerName.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Location = New System.Drawing.Point(4, 30)
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.Size = New System.Drawing.Size(372, 18)
        Me.txtFilerName.TabIndex = 11
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(4, 50)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(372, 18)
        Me.txtFilerAddressLine1.TabIndex = 12
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(4, 70)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(372, 18)
        Me.txtFilerAddressLine2.TabIndex = 13
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(4, 90)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(372, 18)
        Me.txtFilerAddressCityStateZip.TabIndex = 14
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerPhone.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.Location = New System.Drawing.Point(4, 110)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.Size = New System.Drawing.Size(372, 18)
        Me.txtFilerPhone.TabIndex = 15
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.txtAmtPatronage)
        Me.Panel3.Location = New System.Drawing.Point(380, 48)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(190, 132)
        Me.Panel3.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(2, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 14)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "1"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label7.Location = New System.Drawing.Point(26, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 14)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Patronage dividends"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label8.Location = New System.Drawing.Point(4, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 14)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "$"
        '
        'txtAmtPatronage
        '
        Me.txtAmtPatronage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtPatronage.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtPatronage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtPatronage.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtPatronage.Name = "txtAmtPatronage"
        Me.txtAmtPatronage.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtPatronage.TabIndex = 20
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.txtAmtNonPatronage)
        Me.Panel4.Location = New System.Drawing.Point(570, 48)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(190, 132)
        Me.Panel4.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(2, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(24, 14)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "2"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label10.Location = New System.Drawing.Point(26, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 14)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Nonpatronage distributions"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label11.Location = New System.Drawing.Point(4, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 14)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "$"
        '
        'txtAmtNonPatronage
        '
        Me.txtAmtNonPatronage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtNonPatronage.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtNonPatronage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtNonPatronage.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtNonPatronage.Name = "txtAmtNonPatronage"
        Me.txtAmtNonPatronage.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtNonPatronage.TabIndex = 25
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel5.Location = New System.Drawing.Point(0, 180)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(190, 39)
        Me.Panel5.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label12.Location = New System.Drawing.Point(2, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(184, 14)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "PAYER'S TIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxpayerNo.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(4, 17)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(182, 18)
        Me.txtTaxpayerNo.TabIndex = 28
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.txtFederalNum)
        Me.Panel6.Location = New System.Drawing.Point(190, 180)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(190, 39)
        Me.Panel6.TabIndex = 29
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label13.Location = New System.Drawing.Point(2, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(184, 14)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "RECIPIENT'S TIN"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFederalNum.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Location = New System.Drawing.Point(4, 17)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.Size = New System.Drawing.Size(182, 18)
        Me.txtFederalNum.TabIndex = 31
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.txtAmtPerUnit)
        Me.Panel7.Location = New System.Drawing.Point(380, 180)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(190, 39)
        Me.Panel7.TabIndex = 32
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(2, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 14)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "3"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label15.Location = New System.Drawing.Point(26, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 14)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Per-unit retain allocations"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label16.Location = New System.Drawing.Point(4, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(10, 14)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "$"
        '
        'txtAmtPerUnit
        '
        Me.txtAmtPerUnit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtPerUnit.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtPerUnit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtPerUnit.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtPerUnit.Name = "txtAmtPerUnit"
        Me.txtAmtPerUnit.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtPerUnit.TabIndex = 36
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Controls.Add(Me.Label18)
        Me.Panel8.Controls.Add(Me.Label19)
        Me.Panel8.Controls.Add(Me.txtAmtFederalTax)
        Me.Panel8.Location = New System.Drawing.Point(570, 180)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(190, 39)
        Me.Panel8.TabIndex = 37
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(2, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 14)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "4"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label18.Location = New System.Drawing.Point(26, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 14)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "Federal income tax withheld"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label19.Location = New System.Drawing.Point(4, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(10, 14)
        Me.Label19.TabIndex = 40
        Me.Label19.Text = "$"
        '
        'txtAmtFederalTax
        '
        Me.txtAmtFederalTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFederalTax.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtFederalTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtFederalTax.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtFederalTax.Name = "txtAmtFederalTax"
        Me.txtAmtFederalTax.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtFederalTax.TabIndex = 41
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label20)
        Me.Panel9.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel9.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel9.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel9.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel9.Controls.Add(Me.Label21)
        Me.Panel9.Controls.Add(Me.txtCompanyName)
        Me.Panel9.Location = New System.Drawing.Point(0, 219)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(380, 59)
        Me.Panel9.TabIndex = 42
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(2, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(374, 14)
        Me.Label20.TabIndex = 43
        Me.Label20.Text = "RECIPIENT'S name (first, middle initial, last, suffix)"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameFirst.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(4, 17)
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(136, 18)
        Me.txtRecipientNameFirst.TabIndex = 44
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameMiddleInitial.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(143, 17)
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(45, 18)
        Me.txtRecipientNameMiddleInitial.TabIndex = 45
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameLast.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(191, 17)
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(136, 18)
        Me.txtRecipientNameLast.TabIndex = 46
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameSuffix.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(330, 17)
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(45, 18)
        Me.txtRecipientNameSuffix.TabIndex = 47
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label21.Location = New System.Drawing.Point(4, 39)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 14)
        Me.Label21.TabIndex = 48
        Me.Label21.Text = "Company"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCompanyName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Location = New System.Drawing.Point(57, 37)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(319, 18)
        Me.txtCompanyName.TabIndex = 49
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label22)
        Me.Panel10.Controls.Add(Me.Label23)
        Me.Panel10.Controls.Add(Me.Label24)
        Me.Panel10.Controls.Add(Me.txtAmtRedemption)
        Me.Panel10.Location = New System.Drawing.Point(380, 219)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(190, 59)
        Me.Panel10.TabIndex = 50
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(2, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 14)
        Me.Label22.TabIndex = 51
        Me.Label22.Text = "5"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label23.Location = New System.Drawing.Point(26, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 27)
        Me.Label23.TabIndex = 52
        Me.Label23.Text = "Redemption of nonqualified notices and retain allocations"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24.Location = New System.Drawing.Point(4, 32)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(10, 14)
        Me.Label24.TabIndex = 53
        Me.Label24.Text = "$"
        '
        'txtAmtRedemption
        '
        Me.txtAmtRedemption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtRedemption.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtRedemption.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtRedemption.Location = New System.Drawing.Point(14, 30)
        Me.txtAmtRedemption.Name = "txtAmtRedemption"
        Me.txtAmtRedemption.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtRedemption.TabIndex = 54
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label24_5)
        Me.Panel11.Controls.Add(Me.Label24_8)
        Me.Panel11.Controls.Add(Me.Label25)
        Me.Panel11.Controls.Add(Me.txtAmtDomestic)
        Me.Panel11.Location = New System.Drawing.Point(570, 219)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(190, 59)
        Me.Panel11.TabIndex = 55
        '
        'Label24_5
        '
        Me.Label24_5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_5.Location = New System.Drawing.Point(2, 2)
        Me.Label24_5.Name = "Label24_5"
        Me.Label24_5.Size = New System.Drawing.Size(24, 14)
        Me.Label24_5.TabIndex = 56
        Me.Label24_5.Text = "6"
        '
        'Label24_8
        '
        Me.Label24_8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_8.Location = New System.Drawing.Point(26, 2)
        Me.Label24_8.Name = "Label24_8"
        Me.Label24_8.Size = New System.Drawing.Size(160, 14)
        Me.Label24_8.TabIndex = 57
        Me.Label24_8.Text = "Section 199A(g) deduction"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label25.Location = New System.Drawing.Point(4, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(10, 14)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "$"
        '
        'txtAmtDomestic
        '
        Me.txtAmtDomestic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtDomestic.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtDomestic.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtDomestic.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtDomestic.Name = "txtAmtDomestic"
        Me.txtAmtDomestic.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtDomestic.TabIndex = 59
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label26)
        Me.Panel12.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel12.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel12.Location = New System.Drawing.Point(0, 278)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(380, 59)
        Me.Panel12.TabIndex = 60
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label26.Location = New System.Drawing.Point(2, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(374, 14)
        Me.Label26.TabIndex = 61
        Me.Label26.Text = "Street address (including apt. no.)"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(4, 17)
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(372, 18)
        Me.txtRecipientAddressLine1.TabIndex = 62
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(4, 37)
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(372, 18)
        Me.txtRecipientAddressLine2.TabIndex = 63
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label27)
        Me.Panel13.Controls.Add(Me.Label28)
        Me.Panel13.Controls.Add(Me.Label29)
        Me.Panel13.Controls.Add(Me.txtQualifiedPayments)
        Me.Panel13.Location = New System.Drawing.Point(380, 278)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(190, 59)
        Me.Panel13.TabIndex = 64
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(2, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 14)
        Me.Label27.TabIndex = 65
        Me.Label27.Text = "7"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label28.Location = New System.Drawing.Point(26, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(160, 27)
        Me.Label28.TabIndex = 66
        Me.Label28.Text = "Qualified payments (Section 199A(b)(7))"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label29.Location = New System.Drawing.Point(4, 32)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(10, 14)
        Me.Label29.TabIndex = 67
        Me.Label29.Text = "$"
        '
        'txtQualifiedPayments
        '
        Me.txtQualifiedPayments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQualifiedPayments.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtQualifiedPayments.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtQualifiedPayments.Location = New System.Drawing.Point(14, 30)
        Me.txtQualifiedPayments.Name = "txtQualifiedPayments"
        Me.txtQualifiedPayments.Size = New System.Drawing.Size(172, 18)
        Me.txtQualifiedPayments.TabIndex = 68
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label30)
        Me.Panel14.Controls.Add(Me.Label31)
        Me.Panel14.Controls.Add(Me.Label32)
        Me.Panel14.Controls.Add(Me.txtAmtInvestment)
        Me.Panel14.Location = New System.Drawing.Point(570, 278)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(190, 59)
        Me.Panel14.TabIndex = 69
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(2, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 14)
        Me.Label30.TabIndex = 70
        Me.Label30.Text = "8"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label31.Location = New System.Drawing.Point(26, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 14)
        Me.Label31.TabIndex = 71
        Me.Label31.Text = "Investment credit"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label32.Location = New System.Drawing.Point(4, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 14)
        Me.Label32.TabIndex = 72
        Me.Label32.Text = "$"
        '
        'txtAmtInvestment
        '
        Me.txtAmtInvestment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtInvestment.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtInvestment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtInvestment.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtInvestment.Name = "txtAmtInvestment"
        Me.txtAmtInvestment.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtInvestment.TabIndex = 73
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label33)
        Me.Panel15.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel15.Location = New System.Drawing.Point(0, 337)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(380, 39)
        Me.Panel15.TabIndex = 74
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label33.Location = New System.Drawing.Point(2, 2)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(374, 14)
        Me.Label33.TabIndex = 75
        Me.Label33.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(4, 17)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(372, 18)
        Me.txtRecipientAddressCityStateZip.TabIndex = 76
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label34)
        Me.Panel16.Controls.Add(Me.Label35)
        Me.Panel16.Controls.Add(Me.Label36)
        Me.Panel16.Controls.Add(Me.txtAmtWorkCredit)
        Me.Panel16.Location = New System.Drawing.Point(380, 337)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(190, 39)
        Me.Panel16.TabIndex = 77
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.Location = New System.Drawing.Point(2, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 14)
        Me.Label34.TabIndex = 78
        Me.Label34.Text = "9"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label35.Location = New System.Drawing.Point(26, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 14)
        Me.Label35.TabIndex = 79
        Me.Label35.Text = "Work opportunity credit"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label36.Location = New System.Drawing.Point(4, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(10, 14)
        Me.Label36.TabIndex = 80
        Me.Label36.Text = "$"
        '
        'txtAmtWorkCredit
        '
        Me.txtAmtWorkCredit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtWorkCredit.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtWorkCredit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtWorkCredit.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtWorkCredit.Name = "txtAmtWorkCredit"
        Me.txtAmtWorkCredit.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtWorkCredit.TabIndex = 81
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label37)
        Me.Panel17.Controls.Add(Me.Label38)
        Me.Panel17.Controls.Add(Me.Label39)
        Me.Panel17.Controls.Add(Me.txtAmtAdjustment)
        Me.Panel17.Location = New System.Drawing.Point(570, 337)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(190, 39)
        Me.Panel17.TabIndex = 82
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.Location = New System.Drawing.Point(2, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 14)
        Me.Label37.TabIndex = 83
        Me.Label37.Text = "10"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label38.Location = New System.Drawing.Point(26, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(160, 14)
        Me.Label38.TabIndex = 84
        Me.Label38.Text = "Patron's AMT adjustment"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(4, 19)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(10, 14)
        Me.Label39.TabIndex = 85
        Me.Label39.Text = "$"
        '
        'txtAmtAdjustment
        '
        Me.txtAmtAdjustment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtAdjustment.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtAdjustment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtAdjustment.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtAdjustment.Name = "txtAmtAdjustment"
        Me.txtAmtAdjustment.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtAdjustment.TabIndex = 86
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label40)
        Me.Panel18.Controls.Add(Me.txtAccountNumber)
        Me.Panel18.Location = New System.Drawing.Point(0, 376)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(380, 59)
        Me.Panel18.TabIndex = 87
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label40.Location = New System.Drawing.Point(2, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(374, 14)
        Me.Label40.TabIndex = 88
        Me.Label40.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAccountNumber.Location = New System.Drawing.Point(4, 17)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(372, 18)
        Me.txtAccountNumber.TabIndex = 89
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label41)
        Me.Panel19.Controls.Add(Me.chkIsSecondTaxIdNotice)
        Me.Panel19.Location = New System.Drawing.Point(380, 376)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(190, 59)
        Me.Panel19.TabIndex = 90
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label41.Location = New System.Drawing.Point(2, 2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(184, 14)
        Me.Label41.TabIndex = 91
        Me.Label41.Text = "2nd TIN not."
        '
        'chkIsSecondTaxIdNotice
        '
        Me.chkIsSecondTaxIdNotice.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsSecondTaxIdNotice.Location = New System.Drawing.Point(4, 17)
        Me.chkIsSecondTaxIdNotice.Name = "chkIsSecondTaxIdNotice"
        Me.chkIsSecondTaxIdNotice.Size = New System.Drawing.Size(182, 18)
        Me.chkIsSecondTaxIdNotice.TabIndex = 92
        Me.chkIsSecondTaxIdNotice.Text = "2nd TIN not."
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label42)
        Me.Panel24.Controls.Add(Me.Label43)
        Me.Panel24.Controls.Add(Me.Label44)
        Me.Panel24.Controls.Add(Me.txtAmtOtherCredits)
        Me.Panel24.Controls.Add(Me.txtOtherCredits)
        Me.Panel24.Location = New System.Drawing.Point(570, 376)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(190, 59)
        Me.Panel24.TabIndex = 93
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(2, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 14)
        Me.Label42.TabIndex = 94
        Me.Label42.Text = "11"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label43.Location = New System.Drawing.Point(26, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(160, 14)
        Me.Label43.TabIndex = 95
        Me.Label43.Text = "Other credits and deductions"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label44.Location = New System.Drawing.Point(4, 19)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(10, 14)
        Me.Label44.TabIndex = 96
        Me.Label44.Text = "$"
        '
        'txtAmtOtherCredits
        '
        Me.txtAmtOtherCredits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtOtherCredits.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtOtherCredits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtOtherCredits.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtOtherCredits.Name = "txtAmtOtherCredits"
        Me.txtAmtOtherCredits.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtOtherCredits.TabIndex = 97
        '
        'txtOtherCredits
        '
        Me.txtOtherCredits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherCredits.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtherCredits.Location = New System.Drawing.Point(4, 37)
        Me.txtOtherCredits.Name = "txtOtherCredits"
        Me.txtOtherCredits.Size = New System.Drawing.Size(182, 18)
        Me.txtOtherCredits.TabIndex = 98
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label45.Location = New System.Drawing.Point(4, 439)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(372, 14)
        Me.Label45.TabIndex = 99
        Me.Label45.Text = "Copy A"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label46.Location = New System.Drawing.Point(4, 454)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(372, 14)
        Me.Label46.TabIndex = 100
        Me.Label46.Text = "For Internal Revenue Service Center"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label47.Location = New System.Drawing.Point(4, 469)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(372, 14)
        Me.Label47.TabIndex = 101
        Me.Label47.Text = "File with Form 1096."
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label48.Location = New System.Drawing.Point(384, 439)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(372, 14)
        Me.Label48.TabIndex = 102
        Me.Label48.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label56.Location = New System.Drawing.Point(384, 454)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(372, 14)
        Me.Label56.TabIndex = 103
        Me.Label56.Text = "current General Instructions for Certain Information Returns."
        '
        'Panel26
        '
        Me.Panel26.Visible = False
        Me.Panel26.Location = New System.Drawing.Point(4, 484)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(20, 14)
        Me.Panel26.TabIndex = 104
        '
        'Panel28
        '
        Me.Panel28.Visible = False
        Me.Panel28.Location = New System.Drawing.Point(4, 484)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(20, 14)
        Me.Panel28.TabIndex = 105
        '
        'IrsForm1099PatrUc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel28)
        Me.Name = "IrsForm1099PatrUc"
        Me.Size = New System.Drawing.Size(762, 504)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
