Partial Class IrsForm5498Uc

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
        Me.txtAmtIraContributions = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtAmtRollover = New System.Windows.Forms.TextBox()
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
        Me.txtAmtRothIraConversion = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtAmtRecharacterized = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtAmtFairMarket = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label24_17 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtAmtLifeInsurance = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.chkIsIRA = New System.Windows.Forms.CheckBox()
        Me.chkIsSEP = New System.Windows.Forms.CheckBox()
        Me.chkIsSIMPLE = New System.Windows.Forms.CheckBox()
        Me.chkIsRothIRA = New System.Windows.Forms.CheckBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtAmtSEP = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtAmtSIMPLE = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtAmtRothIRA = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.chkIsRMD = New System.Windows.Forms.CheckBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.dptDateRMD = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtAmtRMD = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtAmtPostponed = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtYearPostponed = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtCodePostponed = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtAmtRepayments = New System.Windows.Forms.TextBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtCodeRepayments = New System.Windows.Forms.TextBox()
        Me.insRepayments = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtAmtAssetFairMarket = New System.Windows.Forms.TextBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtCodeAsset = New System.Windows.Forms.TextBox()
        Me.insAsset = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.lblTaxCount = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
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
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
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
        Me.Label1.Text = "Form 5498"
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
        Me.Label2.Text = "IRA Contribution Information"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(600, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 28)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "OMB No. 1545-0747"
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
        Me.Label5.Text = "TRUSTEE'S or ISSUER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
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
        Me.Panel3.Controls.Add(Me.txtAmtIraContributions)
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
        Me.Label7.Size = New System.Drawing.Size(160, 40)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "IRA contributions (other than amounts in boxes 2-4, 8-10, 13a, and 14a)"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label8.Location = New System.Drawing.Point(4, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 14)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "$"
        '
        'txtAmtIraContributions
        '
        Me.txtAmtIraContributions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtIraContributions.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtIraContributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtIraContributions.Location = New System.Drawing.Point(14, 43)
        Me.txtAmtIraContributions.Name = "txtAmtIraContributions"
        Me.txtAmtIraContributions.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtIraContributions.TabIndex = 20
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.txtAmtRollover)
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
        Me.Label10.Text = "Rollover contributions"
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
        'txtAmtRollover
        '
        Me.txtAmtRollover.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtRollover.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtRollover.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtRollover.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtRollover.Name = "txtAmtRollover"
        Me.txtAmtRollover.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtRollover.TabIndex = 25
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
        Me.Label12.Text = "TRUSTEE'S or ISSUER'S TIN"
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
        Me.Label13.Text = "PARTICIPANT'S TIN"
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
        Me.Panel7.Controls.Add(Me.txtAmtRothIraConversion)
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
        Me.Label15.Text = "Roth IRA conversion amount"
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
        'txtAmtRothIraConversion
        '
        Me.txtAmtRothIraConversion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtRothIraConversion.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtRothIraConversion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtRothIraConversion.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtRothIraConversion.Name = "txtAmtRothIraConversion"
        Me.txtAmtRothIraConversion.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtRothIraConversion.TabIndex = 36
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Controls.Add(Me.Label18)
        Me.Panel8.Controls.Add(Me.Label19)
        Me.Panel8.Controls.Add(Me.txtAmtRecharacterized)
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
        Me.Label18.Text = "Recharacterized contributions"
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
        'txtAmtRecharacterized
        '
        Me.txtAmtRecharacterized.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtRecharacterized.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtRecharacterized.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtRecharacterized.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtRecharacterized.Name = "txtAmtRecharacterized"
        Me.txtAmtRecharacterized.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtRecharacterized.TabIndex = 41
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label20)
        Me.Panel9.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel9.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel9.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel9.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel9.Location = New System.Drawing.Point(0, 219)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(380, 52)
        Me.Panel9.TabIndex = 42
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(2, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(374, 14)
        Me.Label20.TabIndex = 43
        Me.Label20.Text = "PARTICIPANT'S name (first, middle initial, last, suffix)"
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
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label21)
        Me.Panel10.Controls.Add(Me.Label22)
        Me.Panel10.Controls.Add(Me.Label23)
        Me.Panel10.Controls.Add(Me.txtAmtFairMarket)
        Me.Panel10.Location = New System.Drawing.Point(380, 219)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(190, 52)
        Me.Panel10.TabIndex = 48
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(2, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 14)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "5"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label22.Location = New System.Drawing.Point(26, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(160, 14)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "Fair market value of account"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label23.Location = New System.Drawing.Point(4, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(10, 14)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "$"
        '
        'txtAmtFairMarket
        '
        Me.txtAmtFairMarket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFairMarket.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtFairMarket.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtFairMarket.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtFairMarket.Name = "txtAmtFairMarket"
        Me.txtAmtFairMarket.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtFairMarket.TabIndex = 52
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label24)
        Me.Panel11.Controls.Add(Me.Label24_17)
        Me.Panel11.Controls.Add(Me.Label25)
        Me.Panel11.Controls.Add(Me.txtAmtLifeInsurance)
        Me.Panel11.Location = New System.Drawing.Point(570, 219)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(190, 52)
        Me.Panel11.TabIndex = 53
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(2, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 14)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "6"
        '
        'Label24_17
        '
        Me.Label24_17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_17.Location = New System.Drawing.Point(26, 2)
        Me.Label24_17.Name = "Label24_17"
        Me.Label24_17.Size = New System.Drawing.Size(160, 27)
        Me.Label24_17.TabIndex = 55
        Me.Label24_17.Text = "Life insurance cost included in box 1"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label25.Location = New System.Drawing.Point(4, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(10, 14)
        Me.Label25.TabIndex = 56
        Me.Label25.Text = "$"
        '
        'txtAmtLifeInsurance
        '
        Me.txtAmtLifeInsurance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtLifeInsurance.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtLifeInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtLifeInsurance.Location = New System.Drawing.Point(14, 30)
        Me.txtAmtLifeInsurance.Name = "txtAmtLifeInsurance"
        Me.txtAmtLifeInsurance.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtLifeInsurance.TabIndex = 57
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label26)
        Me.Panel12.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel12.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel12.Location = New System.Drawing.Point(0, 271)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(380, 59)
        Me.Panel12.TabIndex = 58
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label26.Location = New System.Drawing.Point(2, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(374, 14)
        Me.Label26.TabIndex = 59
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
        Me.txtRecipientAddressLine1.TabIndex = 60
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
        Me.txtRecipientAddressLine2.TabIndex = 61
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label27)
        Me.Panel13.Controls.Add(Me.Label28)
        Me.Panel13.Controls.Add(Me.chkIsIRA)
        Me.Panel13.Controls.Add(Me.chkIsSEP)
        Me.Panel13.Controls.Add(Me.chkIsSIMPLE)
        Me.Panel13.Controls.Add(Me.chkIsRothIRA)
        Me.Panel13.Location = New System.Drawing.Point(380, 271)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(380, 59)
        Me.Panel13.TabIndex = 62
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(2, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 14)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "7"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label28.Location = New System.Drawing.Point(26, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(350, 14)
        Me.Label28.TabIndex = 64
        Me.Label28.Text = "Check if:"
        '
        'chkIsIRA
        '
        Me.chkIsIRA.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsIRA.Location = New System.Drawing.Point(4, 17)
        Me.chkIsIRA.Name = "chkIsIRA"
        Me.chkIsIRA.Size = New System.Drawing.Size(90, 18)
        Me.chkIsIRA.TabIndex = 65
        Me.chkIsIRA.Text = "IRA"
        '
        'chkIsSEP
        '
        Me.chkIsSEP.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsSEP.Location = New System.Drawing.Point(97, 17)
        Me.chkIsSEP.Name = "chkIsSEP"
        Me.chkIsSEP.Size = New System.Drawing.Size(90, 18)
        Me.chkIsSEP.TabIndex = 66
        Me.chkIsSEP.Text = "SEP"
        '
        'chkIsSIMPLE
        '
        Me.chkIsSIMPLE.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsSIMPLE.Location = New System.Drawing.Point(190, 17)
        Me.chkIsSIMPLE.Name = "chkIsSIMPLE"
        Me.chkIsSIMPLE.Size = New System.Drawing.Size(90, 18)
        Me.chkIsSIMPLE.TabIndex = 67
        Me.chkIsSIMPLE.Text = "SIMPLE"
        '
        'chkIsRothIRA
        '
        Me.chkIsRothIRA.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsRothIRA.Location = New System.Drawing.Point(283, 17)
        Me.chkIsRothIRA.Name = "chkIsRothIRA"
        Me.chkIsRothIRA.Size = New System.Drawing.Size(90, 18)
        Me.chkIsRothIRA.TabIndex = 68
        Me.chkIsRothIRA.Text = "ROTH IRA"
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label29)
        Me.Panel14.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel14.Location = New System.Drawing.Point(0, 330)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(380, 39)
        Me.Panel14.TabIndex = 69
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label29.Location = New System.Drawing.Point(2, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(374, 14)
        Me.Label29.TabIndex = 70
        Me.Label29.Text = "City or town, state or province, country, and ZIP or foreign postal code"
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
        Me.txtRecipientAddressCityStateZip.TabIndex = 71
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label30)
        Me.Panel15.Controls.Add(Me.Label31)
        Me.Panel15.Controls.Add(Me.Label32)
        Me.Panel15.Controls.Add(Me.txtAmtSEP)
        Me.Panel15.Location = New System.Drawing.Point(380, 330)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(190, 39)
        Me.Panel15.TabIndex = 72
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(2, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 14)
        Me.Label30.TabIndex = 73
        Me.Label30.Text = "8"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label31.Location = New System.Drawing.Point(26, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 14)
        Me.Label31.TabIndex = 74
        Me.Label31.Text = "SEP contributions"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label32.Location = New System.Drawing.Point(4, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 14)
        Me.Label32.TabIndex = 75
        Me.Label32.Text = "$"
        '
        'txtAmtSEP
        '
        Me.txtAmtSEP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtSEP.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtSEP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtSEP.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtSEP.Name = "txtAmtSEP"
        Me.txtAmtSEP.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtSEP.TabIndex = 76
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label33)
        Me.Panel16.Controls.Add(Me.Label34)
        Me.Panel16.Controls.Add(Me.Label35)
        Me.Panel16.Controls.Add(Me.txtAmtSIMPLE)
        Me.Panel16.Location = New System.Drawing.Point(570, 330)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(190, 39)
        Me.Panel16.TabIndex = 77
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.Location = New System.Drawing.Point(2, 2)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 14)
        Me.Label33.TabIndex = 78
        Me.Label33.Text = "9"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label34.Location = New System.Drawing.Point(26, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 14)
        Me.Label34.TabIndex = 79
        Me.Label34.Text = "SIMPLE contributions"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label35.Location = New System.Drawing.Point(4, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 14)
        Me.Label35.TabIndex = 80
        Me.Label35.Text = "$"
        '
        'txtAmtSIMPLE
        '
        Me.txtAmtSIMPLE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtSIMPLE.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtSIMPLE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtSIMPLE.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtSIMPLE.Name = "txtAmtSIMPLE"
        Me.txtAmtSIMPLE.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtSIMPLE.TabIndex = 81
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label36)
        Me.Panel17.Controls.Add(Me.txtAccountNumber)
        Me.Panel17.Location = New System.Drawing.Point(0, 369)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(380, 39)
        Me.Panel17.TabIndex = 82
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label36.Location = New System.Drawing.Point(2, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(374, 14)
        Me.Label36.TabIndex = 83
        Me.Label36.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAccountNumber.Location = New System.Drawing.Point(4, 17)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(372, 18)
        Me.txtAccountNumber.TabIndex = 84
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label37)
        Me.Panel18.Controls.Add(Me.Label38)
        Me.Panel18.Controls.Add(Me.Label39)
        Me.Panel18.Controls.Add(Me.txtAmtRothIRA)
        Me.Panel18.Location = New System.Drawing.Point(380, 369)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(190, 39)
        Me.Panel18.TabIndex = 85
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.Location = New System.Drawing.Point(2, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 14)
        Me.Label37.TabIndex = 86
        Me.Label37.Text = "10"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label38.Location = New System.Drawing.Point(26, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(160, 14)
        Me.Label38.TabIndex = 87
        Me.Label38.Text = "Roth IRA contributions"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(4, 19)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(10, 14)
        Me.Label39.TabIndex = 88
        Me.Label39.Text = "$"
        '
        'txtAmtRothIRA
        '
        Me.txtAmtRothIRA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtRothIRA.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtRothIRA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtRothIRA.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtRothIRA.Name = "txtAmtRothIRA"
        Me.txtAmtRothIRA.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtRothIRA.TabIndex = 89
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label40)
        Me.Panel19.Controls.Add(Me.Label41)
        Me.Panel19.Controls.Add(Me.chkIsRMD)
        Me.Panel19.Location = New System.Drawing.Point(570, 369)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(190, 39)
        Me.Panel19.TabIndex = 90
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.Location = New System.Drawing.Point(2, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 14)
        Me.Label40.TabIndex = 91
        Me.Label40.Text = "11"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label41.Location = New System.Drawing.Point(26, 2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(160, 14)
        Me.Label41.TabIndex = 92
        Me.Label41.Text = "Check if RMD for next year"
        '
        'chkIsRMD
        '
        Me.chkIsRMD.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsRMD.Location = New System.Drawing.Point(4, 17)
        Me.chkIsRMD.Name = "chkIsRMD"
        Me.chkIsRMD.Size = New System.Drawing.Size(182, 18)
        Me.chkIsRMD.TabIndex = 93
        Me.chkIsRMD.Text = "RMD"
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label42)
        Me.Panel20.Controls.Add(Me.Label43)
        Me.Panel20.Controls.Add(Me.dptDateRMD)
        Me.Panel20.Location = New System.Drawing.Point(0, 408)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(190, 39)
        Me.Panel20.TabIndex = 94
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(2, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 14)
        Me.Label42.TabIndex = 95
        Me.Label42.Text = "12a"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label43.Location = New System.Drawing.Point(26, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(160, 14)
        Me.Label43.TabIndex = 96
        Me.Label43.Text = "RMD date"
        '
        'dptDateRMD
        '
        Me.dptDateRMD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dptDateRMD.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.dptDateRMD.Location = New System.Drawing.Point(4, 17)
        Me.dptDateRMD.Name = "dptDateRMD"
        Me.dptDateRMD.Size = New System.Drawing.Size(182, 18)
        Me.dptDateRMD.TabIndex = 97
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label44)
        Me.Panel21.Controls.Add(Me.Label45)
        Me.Panel21.Controls.Add(Me.Label46)
        Me.Panel21.Controls.Add(Me.txtAmtRMD)
        Me.Panel21.Location = New System.Drawing.Point(190, 408)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(190, 39)
        Me.Panel21.TabIndex = 98
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.Location = New System.Drawing.Point(2, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(24, 14)
        Me.Label44.TabIndex = 99
        Me.Label44.Text = "12b"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label45.Location = New System.Drawing.Point(26, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(160, 14)
        Me.Label45.TabIndex = 100
        Me.Label45.Text = "RMD amount"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label46.Location = New System.Drawing.Point(4, 19)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(10, 14)
        Me.Label46.TabIndex = 101
        Me.Label46.Text = "$"
        '
        'txtAmtRMD
        '
        Me.txtAmtRMD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtRMD.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtRMD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtRMD.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtRMD.Name = "txtAmtRMD"
        Me.txtAmtRMD.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtRMD.TabIndex = 102
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label47)
        Me.Panel22.Controls.Add(Me.Label48)
        Me.Panel22.Controls.Add(Me.Label49)
        Me.Panel22.Controls.Add(Me.txtAmtPostponed)
        Me.Panel22.Location = New System.Drawing.Point(380, 408)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(190, 39)
        Me.Panel22.TabIndex = 103
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label47.Location = New System.Drawing.Point(2, 2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 14)
        Me.Label47.TabIndex = 104
        Me.Label47.Text = "13a"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label48.Location = New System.Drawing.Point(26, 2)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(160, 14)
        Me.Label48.TabIndex = 105
        Me.Label48.Text = "Postponed/late contrib."
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label49.Location = New System.Drawing.Point(4, 19)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(10, 14)
        Me.Label49.TabIndex = 106
        Me.Label49.Text = "$"
        '
        'txtAmtPostponed
        '
        Me.txtAmtPostponed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtPostponed.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtPostponed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtPostponed.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtPostponed.Name = "txtAmtPostponed"
        Me.txtAmtPostponed.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtPostponed.TabIndex = 107
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label50)
        Me.Panel23.Controls.Add(Me.Label51)
        Me.Panel23.Controls.Add(Me.txtYearPostponed)
        Me.Panel23.Location = New System.Drawing.Point(570, 408)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(190, 39)
        Me.Panel23.TabIndex = 108
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label50.Location = New System.Drawing.Point(2, 2)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(24, 14)
        Me.Label50.TabIndex = 109
        Me.Label50.Text = "13b"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label51.Location = New System.Drawing.Point(26, 2)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(160, 14)
        Me.Label51.TabIndex = 110
        Me.Label51.Text = "Year"
        '
        'txtYearPostponed
        '
        Me.txtYearPostponed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtYearPostponed.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtYearPostponed.Location = New System.Drawing.Point(4, 17)
        Me.txtYearPostponed.Name = "txtYearPostponed"
        Me.txtYearPostponed.Size = New System.Drawing.Size(182, 18)
        Me.txtYearPostponed.TabIndex = 111
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label52)
        Me.Panel24.Controls.Add(Me.Label54)
        Me.Panel24.Controls.Add(Me.txtCodePostponed)
        Me.Panel24.Location = New System.Drawing.Point(0, 447)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(190, 59)
        Me.Panel24.TabIndex = 112
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label52.Location = New System.Drawing.Point(2, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(24, 14)
        Me.Label52.TabIndex = 113
        Me.Label52.Text = "13c"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label54.Location = New System.Drawing.Point(26, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(160, 14)
        Me.Label54.TabIndex = 114
        Me.Label54.Text = "Code"
        '
        'txtCodePostponed
        '
        Me.txtCodePostponed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodePostponed.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCodePostponed.Location = New System.Drawing.Point(4, 17)
        Me.txtCodePostponed.Name = "txtCodePostponed"
        Me.txtCodePostponed.Size = New System.Drawing.Size(182, 18)
        Me.txtCodePostponed.TabIndex = 115
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label55)
        Me.Panel25.Controls.Add(Me.Label56)
        Me.Panel25.Controls.Add(Me.Label57)
        Me.Panel25.Controls.Add(Me.txtAmtRepayments)
        Me.Panel25.Location = New System.Drawing.Point(190, 447)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(190, 59)
        Me.Panel25.TabIndex = 116
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(24, 14)
        Me.Label55.TabIndex = 117
        Me.Label55.Text = "14a"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label56.Location = New System.Drawing.Point(26, 2)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(160, 14)
        Me.Label56.TabIndex = 118
        Me.Label56.Text = "Repayments"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label57.Location = New System.Drawing.Point(4, 19)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(10, 14)
        Me.Label57.TabIndex = 119
        Me.Label57.Text = "$"
        '
        'txtAmtRepayments
        '
        Me.txtAmtRepayments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtRepayments.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtRepayments.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtRepayments.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtRepayments.Name = "txtAmtRepayments"
        Me.txtAmtRepayments.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtRepayments.TabIndex = 120
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Label58)
        Me.Panel26.Controls.Add(Me.Label59)
        Me.Panel26.Controls.Add(Me.txtCodeRepayments)
        Me.Panel26.Controls.Add(Me.insRepayments)
        Me.Panel26.Location = New System.Drawing.Point(380, 447)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(190, 59)
        Me.Panel26.TabIndex = 121
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label58.Location = New System.Drawing.Point(2, 2)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 14)
        Me.Label58.TabIndex = 122
        Me.Label58.Text = "14b"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label59.Location = New System.Drawing.Point(26, 2)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(160, 14)
        Me.Label59.TabIndex = 123
        Me.Label59.Text = "Code"
        '
        'txtCodeRepayments
        '
        Me.txtCodeRepayments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodeRepayments.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCodeRepayments.Location = New System.Drawing.Point(4, 17)
        Me.txtCodeRepayments.Name = "txtCodeRepayments"
        Me.txtCodeRepayments.Size = New System.Drawing.Size(182, 18)
        Me.txtCodeRepayments.TabIndex = 124
        '
        'insRepayments
        '
        Me.insRepayments.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.insRepayments.Visible = False
        Me.insRepayments.Location = New System.Drawing.Point(4, 39)
        Me.insRepayments.Name = "insRepayments"
        Me.insRepayments.Size = New System.Drawing.Size(182, 14)
        Me.insRepayments.TabIndex = 125
        Me.insRepayments.Text = "Code: Q, R or D"
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Label60)
        Me.Panel27.Controls.Add(Me.Label61)
        Me.Panel27.Controls.Add(Me.Label62)
        Me.Panel27.Controls.Add(Me.txtAmtAssetFairMarket)
        Me.Panel27.Location = New System.Drawing.Point(570, 447)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(190, 59)
        Me.Panel27.TabIndex = 126
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label60.Location = New System.Drawing.Point(2, 2)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(24, 14)
        Me.Label60.TabIndex = 127
        Me.Label60.Text = "15a"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label61.Location = New System.Drawing.Point(26, 2)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(160, 14)
        Me.Label61.TabIndex = 128
        Me.Label61.Text = "FMV of certain specified assets"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label62.Location = New System.Drawing.Point(4, 19)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(10, 14)
        Me.Label62.TabIndex = 129
        Me.Label62.Text = "$"
        '
        'txtAmtAssetFairMarket
        '
        Me.txtAmtAssetFairMarket.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtAssetFairMarket.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtAssetFairMarket.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtAssetFairMarket.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtAssetFairMarket.Name = "txtAmtAssetFairMarket"
        Me.txtAmtAssetFairMarket.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtAssetFairMarket.TabIndex = 130
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label63)
        Me.Panel28.Controls.Add(Me.Label64)
        Me.Panel28.Controls.Add(Me.txtCodeAsset)
        Me.Panel28.Controls.Add(Me.insAsset)
        Me.Panel28.Location = New System.Drawing.Point(0, 506)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(190, 59)
        Me.Panel28.TabIndex = 131
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label63.Location = New System.Drawing.Point(2, 2)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(24, 14)
        Me.Label63.TabIndex = 132
        Me.Label63.Text = "15b"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label64.Location = New System.Drawing.Point(26, 2)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(160, 14)
        Me.Label64.TabIndex = 133
        Me.Label64.Text = "Code(s)"
        '
        'txtCodeAsset
        '
        Me.txtCodeAsset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodeAsset.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCodeAsset.Location = New System.Drawing.Point(4, 17)
        Me.txtCodeAsset.Name = "txtCodeAsset"
        Me.txtCodeAsset.Size = New System.Drawing.Size(182, 18)
        Me.txtCodeAsset.TabIndex = 134
        '
        'insAsset
        '
        Me.insAsset.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.insAsset.Visible = False
        Me.insAsset.Location = New System.Drawing.Point(4, 39)
        Me.insAsset.Name = "insAsset"
        Me.insAsset.Size = New System.Drawing.Size(182, 14)
        Me.insAsset.TabIndex = 135
        Me.insAsset.Text = "Codes: A to H"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label65.Location = New System.Drawing.Point(4, 569)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(372, 14)
        Me.Label65.TabIndex = 136
        Me.Label65.Text = "Copy A"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label66.Location = New System.Drawing.Point(4, 584)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(372, 14)
        Me.Label66.TabIndex = 137
        Me.Label66.Text = "For Internal Revenue Service Center"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label67.Location = New System.Drawing.Point(4, 599)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(372, 14)
        Me.Label67.TabIndex = 138
        Me.Label67.Text = "File with Form 1096."
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label68.Location = New System.Drawing.Point(4, 614)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(372, 14)
        Me.Label68.TabIndex = 139
        Me.Label68.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label69.Location = New System.Drawing.Point(4, 629)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(372, 14)
        Me.Label69.TabIndex = 140
        Me.Label69.Text = "current General Instructions for Certain Information Returns."
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label70.Location = New System.Drawing.Point(384, 569)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(372, 14)
        Me.Label70.TabIndex = 141
        Me.Label70.Text = "Form 5498"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label71.Location = New System.Drawing.Point(384, 584)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(372, 14)
        Me.Label71.TabIndex = 142
        Me.Label71.Text = "IRA Contribution Information"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label72.Location = New System.Drawing.Point(384, 599)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(372, 14)
        Me.Label72.TabIndex = 143
        Me.Label72.Text = "www.irs.gov/Form5498"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label73.Location = New System.Drawing.Point(384, 614)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(372, 14)
        Me.Label73.TabIndex = 144
        Me.Label73.Text = "Department of the Treasury - Internal Revenue Service"
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label74.Location = New System.Drawing.Point(384, 629)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(372, 14)
        Me.Label74.TabIndex = 145
        Me.Label74.Text = "Do Not Cut or Separate Forms on This Page"
        '
        'lblTaxCount
        '
        Me.lblTaxCount.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblTaxCount.Visible = False
        Me.lblTaxCount.Location = New System.Drawing.Point(4, 644)
        Me.lblTaxCount.Name = "lblTaxCount"
        Me.lblTaxCount.Size = New System.Drawing.Size(100, 14)
        Me.lblTaxCount.TabIndex = 146
        Me.lblTaxCount.Text = ""
        '
        'Panel29
        '
        Me.Panel29.Visible = False
        Me.Panel29.Location = New System.Drawing.Point(4, 644)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(20, 14)
        Me.Panel29.TabIndex = 147
        '
        'Panel30
        '
        Me.Panel30.Visible = False
        Me.Panel30.Location = New System.Drawing.Point(4, 644)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(20, 14)
        Me.Panel30.TabIndex = 148
        '
        'Panel31
        '
        Me.Panel31.Visible = False
        Me.Panel31.Location = New System.Drawing.Point(4, 644)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(20, 14)
        Me.Panel31.TabIndex = 149
        '
        'IrsForm5498Uc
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
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.lblTaxCount)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel31)
        Me.Name = "IrsForm5498Uc"
        Me.Size = New System.Drawing.Size(762, 664)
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
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
