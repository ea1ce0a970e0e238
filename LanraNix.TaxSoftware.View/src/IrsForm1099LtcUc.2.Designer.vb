Partial Class IrsForm1099LtcUc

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
        Me.txtAmtGrossBenefits = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtAmtDeathBenefits = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.chkIsSsnRecipient = New System.Windows.Forms.CheckBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkIsPerDiem = New System.Windows.Forms.CheckBox()
        Me.chkIsReimbursed = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtInsuredTaxId = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtInsuredName1 = New System.Windows.Forms.TextBox()
        Me.txtInsuredName2 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtInsuredAddress1 = New System.Windows.Forms.TextBox()
        Me.txtInsuredCity = New System.Windows.Forms.TextBox()
        Me.cboInsuredState = New System.Windows.Forms.ComboBox()
        Me.txtInsuredZip = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label24_0 = New System.Windows.Forms.Label()
        Me.chkIsQualifiedContract = New System.Windows.Forms.CheckBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label24_12 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.chkIsChronically = New System.Windows.Forms.CheckBox()
        Me.chkIsTerminally = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.DtpCertified = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lblTaxCount = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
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
        Me.Label1.Text = "Form 1099-LTC"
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
        Me.Label2.Text = "Long-Term Care and Accelerated Death Benefits"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(600, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 28)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "OMB No. 1545-1519"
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
        Me.Panel3.Controls.Add(Me.txtAmtGrossBenefits)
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
        Me.Label7.Size = New System.Drawing.Size(160, 27)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Gross long-term care benefits paid"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label8.Location = New System.Drawing.Point(4, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 14)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "$"
        '
        'txtAmtGrossBenefits
        '
        Me.txtAmtGrossBenefits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtGrossBenefits.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtGrossBenefits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtGrossBenefits.Location = New System.Drawing.Point(14, 30)
        Me.txtAmtGrossBenefits.Name = "txtAmtGrossBenefits"
        Me.txtAmtGrossBenefits.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtGrossBenefits.TabIndex = 20
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.txtAmtDeathBenefits)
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
        Me.Label10.Text = "Accelerated death benefits paid"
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
        'txtAmtDeathBenefits
        '
        Me.txtAmtDeathBenefits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtDeathBenefits.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtDeathBenefits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtDeathBenefits.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtDeathBenefits.Name = "txtAmtDeathBenefits"
        Me.txtAmtDeathBenefits.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtDeathBenefits.TabIndex = 25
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
        Me.Panel6.Controls.Add(Me.chkIsSsnRecipient)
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
        Me.Label13.Text = "POLICYHOLDER'S TIN"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFederalNum.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Location = New System.Drawing.Point(4, 17)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.Size = New System.Drawing.Size(134, 18)
        Me.txtFederalNum.TabIndex = 31
        '
        'chkIsSsnRecipient
        '
        Me.chkIsSsnRecipient.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsSsnRecipient.Location = New System.Drawing.Point(141, 17)
        Me.chkIsSsnRecipient.Name = "chkIsSsnRecipient"
        Me.chkIsSsnRecipient.Size = New System.Drawing.Size(44, 18)
        Me.chkIsSsnRecipient.TabIndex = 32
        Me.chkIsSsnRecipient.Text = "SSN"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.chkIsPerDiem)
        Me.Panel7.Controls.Add(Me.chkIsReimbursed)
        Me.Panel7.Location = New System.Drawing.Point(380, 180)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(380, 39)
        Me.Panel7.TabIndex = 33
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(2, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 14)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "3"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label15.Location = New System.Drawing.Point(26, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(350, 14)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Check one:"
        '
        'chkIsPerDiem
        '
        Me.chkIsPerDiem.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsPerDiem.Location = New System.Drawing.Point(4, 17)
        Me.chkIsPerDiem.Name = "chkIsPerDiem"
        Me.chkIsPerDiem.Size = New System.Drawing.Size(184, 18)
        Me.chkIsPerDiem.TabIndex = 36
        Me.chkIsPerDiem.Text = "Per diem"
        '
        'chkIsReimbursed
        '
        Me.chkIsReimbursed.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsReimbursed.Location = New System.Drawing.Point(191, 17)
        Me.chkIsReimbursed.Name = "chkIsReimbursed"
        Me.chkIsReimbursed.Size = New System.Drawing.Size(184, 18)
        Me.chkIsReimbursed.TabIndex = 37
        Me.chkIsReimbursed.Text = "Reimbursed amount"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel8.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel8.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel8.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Controls.Add(Me.txtCompanyName)
        Me.Panel8.Location = New System.Drawing.Point(0, 219)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(380, 59)
        Me.Panel8.TabIndex = 38
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label16.Location = New System.Drawing.Point(2, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(374, 14)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "POLICYHOLDER'S name (first, middle initial, last, suffix)"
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
        Me.txtRecipientNameFirst.TabIndex = 40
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
        Me.txtRecipientNameMiddleInitial.TabIndex = 41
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
        Me.txtRecipientNameLast.TabIndex = 42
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
        Me.txtRecipientNameSuffix.TabIndex = 43
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label17.Location = New System.Drawing.Point(4, 39)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 14)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "Company"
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
        Me.txtCompanyName.TabIndex = 45
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label18)
        Me.Panel10.Controls.Add(Me.txtInsuredTaxId)
        Me.Panel10.Location = New System.Drawing.Point(380, 219)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(380, 59)
        Me.Panel10.TabIndex = 46
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label18.Location = New System.Drawing.Point(2, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(374, 14)
        Me.Label18.TabIndex = 47
        Me.Label18.Text = "INSURED'S taxpayer identification number"
        '
        'txtInsuredTaxId
        '
        Me.txtInsuredTaxId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsuredTaxId.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtInsuredTaxId.Location = New System.Drawing.Point(4, 17)
        Me.txtInsuredTaxId.Name = "txtInsuredTaxId"
        Me.txtInsuredTaxId.Size = New System.Drawing.Size(372, 18)
        Me.txtInsuredTaxId.TabIndex = 48
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label19)
        Me.Panel11.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel11.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel11.Location = New System.Drawing.Point(0, 278)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(380, 59)
        Me.Panel11.TabIndex = 49
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label19.Location = New System.Drawing.Point(2, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(374, 14)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "Street address (including apt. no.)"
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
        Me.txtRecipientAddressLine1.TabIndex = 51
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
        Me.txtRecipientAddressLine2.TabIndex = 52
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label20)
        Me.Panel12.Controls.Add(Me.txtInsuredName1)
        Me.Panel12.Controls.Add(Me.txtInsuredName2)
        Me.Panel12.Location = New System.Drawing.Point(380, 278)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(380, 59)
        Me.Panel12.TabIndex = 53
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(2, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(374, 14)
        Me.Label20.TabIndex = 54
        Me.Label20.Text = "INSURED'S name"
        '
        'txtInsuredName1
        '
        Me.txtInsuredName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsuredName1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtInsuredName1.Location = New System.Drawing.Point(4, 17)
        Me.txtInsuredName1.Name = "txtInsuredName1"
        Me.txtInsuredName1.Size = New System.Drawing.Size(372, 18)
        Me.txtInsuredName1.TabIndex = 55
        '
        'txtInsuredName2
        '
        Me.txtInsuredName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsuredName2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtInsuredName2.Location = New System.Drawing.Point(4, 37)
        Me.txtInsuredName2.Name = "txtInsuredName2"
        Me.txtInsuredName2.Size = New System.Drawing.Size(372, 18)
        Me.txtInsuredName2.TabIndex = 56
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label21)
        Me.Panel13.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel13.Location = New System.Drawing.Point(0, 337)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(380, 62)
        Me.Panel13.TabIndex = 57
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label21.Location = New System.Drawing.Point(2, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(374, 14)
        Me.Label21.TabIndex = 58
        Me.Label21.Text = "City or town, state or province, country, and ZIP or foreign postal code"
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
        Me.txtRecipientAddressCityStateZip.TabIndex = 59
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label22)
        Me.Panel16.Controls.Add(Me.txtInsuredAddress1)
        Me.Panel16.Controls.Add(Me.txtInsuredCity)
        Me.Panel16.Controls.Add(Me.cboInsuredState)
        Me.Panel16.Controls.Add(Me.txtInsuredZip)
        Me.Panel16.Location = New System.Drawing.Point(380, 337)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(380, 62)
        Me.Panel16.TabIndex = 60
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label22.Location = New System.Drawing.Point(2, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(374, 14)
        Me.Label22.TabIndex = 61
        Me.Label22.Text = "Insured's street address, city or town, state, and ZIP code"
        '
        'txtInsuredAddress1
        '
        Me.txtInsuredAddress1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsuredAddress1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtInsuredAddress1.Location = New System.Drawing.Point(4, 17)
        Me.txtInsuredAddress1.Name = "txtInsuredAddress1"
        Me.txtInsuredAddress1.Size = New System.Drawing.Size(372, 18)
        Me.txtInsuredAddress1.TabIndex = 62
        '
        'txtInsuredCity
        '
        Me.txtInsuredCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsuredCity.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtInsuredCity.Location = New System.Drawing.Point(4, 37)
        Me.txtInsuredCity.Name = "txtInsuredCity"
        Me.txtInsuredCity.Size = New System.Drawing.Size(183, 18)
        Me.txtInsuredCity.TabIndex = 63
        '
        'cboInsuredState
        '
        Me.cboInsuredState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInsuredState.Location = New System.Drawing.Point(190, 37)
        Me.cboInsuredState.Name = "cboInsuredState"
        Me.cboInsuredState.Size = New System.Drawing.Size(61, 21)
        Me.cboInsuredState.TabIndex = 64
        '
        'txtInsuredZip
        '
        Me.txtInsuredZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsuredZip.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtInsuredZip.Location = New System.Drawing.Point(254, 37)
        Me.txtInsuredZip.Name = "txtInsuredZip"
        Me.txtInsuredZip.Size = New System.Drawing.Size(122, 18)
        Me.txtInsuredZip.TabIndex = 65
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label23)
        Me.Panel18.Controls.Add(Me.txtAccountNumber)
        Me.Panel18.Location = New System.Drawing.Point(0, 399)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(380, 79)
        Me.Panel18.TabIndex = 66
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label23.Location = New System.Drawing.Point(2, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(374, 14)
        Me.Label23.TabIndex = 67
        Me.Label23.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAccountNumber.Location = New System.Drawing.Point(4, 17)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(372, 18)
        Me.txtAccountNumber.TabIndex = 68
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label24)
        Me.Panel20.Controls.Add(Me.Label24_0)
        Me.Panel20.Controls.Add(Me.chkIsQualifiedContract)
        Me.Panel20.Location = New System.Drawing.Point(380, 399)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(190, 79)
        Me.Panel20.TabIndex = 69
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(2, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 14)
        Me.Label24.TabIndex = 70
        Me.Label24.Text = "4"
        '
        'Label24_0
        '
        Me.Label24_0.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_0.Location = New System.Drawing.Point(26, 2)
        Me.Label24_0.Name = "Label24_0"
        Me.Label24_0.Size = New System.Drawing.Size(160, 27)
        Me.Label24_0.TabIndex = 71
        Me.Label24_0.Text = "Qualified contract (see instructions)"
        '
        'chkIsQualifiedContract
        '
        Me.chkIsQualifiedContract.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsQualifiedContract.Location = New System.Drawing.Point(4, 30)
        Me.chkIsQualifiedContract.Name = "chkIsQualifiedContract"
        Me.chkIsQualifiedContract.Size = New System.Drawing.Size(182, 18)
        Me.chkIsQualifiedContract.TabIndex = 72
        Me.chkIsQualifiedContract.Text = "Qualified contract"
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label24_12)
        Me.Panel21.Controls.Add(Me.Label25)
        Me.Panel21.Controls.Add(Me.chkIsChronically)
        Me.Panel21.Controls.Add(Me.chkIsTerminally)
        Me.Panel21.Controls.Add(Me.Label30)
        Me.Panel21.Controls.Add(Me.DtpCertified)
        Me.Panel21.Location = New System.Drawing.Point(570, 399)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(190, 79)
        Me.Panel21.TabIndex = 73
        '
        'Label24_12
        '
        Me.Label24_12.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_12.Location = New System.Drawing.Point(2, 2)
        Me.Label24_12.Name = "Label24_12"
        Me.Label24_12.Size = New System.Drawing.Size(24, 14)
        Me.Label24_12.TabIndex = 74
        Me.Label24_12.Text = "5"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label25.Location = New System.Drawing.Point(26, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(160, 14)
        Me.Label25.TabIndex = 75
        Me.Label25.Text = "If checked, the insured was:"
        '
        'chkIsChronically
        '
        Me.chkIsChronically.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsChronically.Location = New System.Drawing.Point(4, 17)
        Me.chkIsChronically.Name = "chkIsChronically"
        Me.chkIsChronically.Size = New System.Drawing.Size(182, 18)
        Me.chkIsChronically.TabIndex = 76
        Me.chkIsChronically.Text = "Chronically ill"
        '
        'chkIsTerminally
        '
        Me.chkIsTerminally.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsTerminally.Location = New System.Drawing.Point(4, 37)
        Me.chkIsTerminally.Name = "chkIsTerminally"
        Me.chkIsTerminally.Size = New System.Drawing.Size(182, 18)
        Me.chkIsTerminally.TabIndex = 77
        Me.chkIsTerminally.Text = "Terminally ill"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label30.Location = New System.Drawing.Point(4, 59)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 14)
        Me.Label30.TabIndex = 78
        Me.Label30.Text = "Date certified"
        '
        'DtpCertified
        '
        Me.DtpCertified.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DtpCertified.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DtpCertified.Location = New System.Drawing.Point(77, 57)
        Me.DtpCertified.Name = "DtpCertified"
        Me.DtpCertified.Size = New System.Drawing.Size(109, 18)
        Me.DtpCertified.TabIndex = 79
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label32.Location = New System.Drawing.Point(4, 482)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(372, 14)
        Me.Label32.TabIndex = 80
        Me.Label32.Text = "Copy A"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label33.Location = New System.Drawing.Point(4, 497)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(372, 14)
        Me.Label33.TabIndex = 81
        Me.Label33.Text = "For Internal Revenue Service Center"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label34.Location = New System.Drawing.Point(4, 512)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(372, 14)
        Me.Label34.TabIndex = 82
        Me.Label34.Text = "File with Form 1096."
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label36.Location = New System.Drawing.Point(4, 527)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(372, 14)
        Me.Label36.TabIndex = 83
        Me.Label36.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label37.Location = New System.Drawing.Point(4, 542)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(372, 14)
        Me.Label37.TabIndex = 84
        Me.Label37.Text = "current General Instructions for Certain Information Returns."
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label38.Location = New System.Drawing.Point(4, 557)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(372, 14)
        Me.Label38.TabIndex = 85
        Me.Label38.Text = "Form 1099-LTC"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(4, 572)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(372, 14)
        Me.Label39.TabIndex = 86
        Me.Label39.Text = "Long-Term Care and Accelerated Death Benefits"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label41.Location = New System.Drawing.Point(384, 482)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(372, 14)
        Me.Label41.TabIndex = 87
        Me.Label41.Text = "www.irs.gov/Form1099LTC"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label43.Location = New System.Drawing.Point(384, 497)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(372, 14)
        Me.Label43.TabIndex = 88
        Me.Label43.Text = "Department of the Treasury - Internal Revenue Service"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label45.Location = New System.Drawing.Point(384, 512)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(372, 14)
        Me.Label45.TabIndex = 89
        Me.Label45.Text = "Do Not Cut or Separate Forms on This Page"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label46.Location = New System.Drawing.Point(384, 527)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(372, 14)
        Me.Label46.TabIndex = 90
        Me.Label46.Text = "Void or corrected: see the instructions."
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label51.Location = New System.Drawing.Point(384, 542)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(372, 14)
        Me.Label51.TabIndex = 91
        Me.Label51.Text = "Keep for your records."
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label56.Location = New System.Drawing.Point(384, 557)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(372, 14)
        Me.Label56.TabIndex = 92
        Me.Label56.Text = "This information is being furnished to the IRS."
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label59.Location = New System.Drawing.Point(384, 572)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(372, 14)
        Me.Label59.TabIndex = 93
        Me.Label59.Text = ""
        '
        'lblTaxCount
        '
        Me.lblTaxCount.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblTaxCount.Visible = False
        Me.lblTaxCount.Location = New System.Drawing.Point(4, 587)
        Me.lblTaxCount.Name = "lblTaxCount"
        Me.lblTaxCount.Size = New System.Drawing.Size(100, 14)
        Me.lblTaxCount.TabIndex = 94
        Me.lblTaxCount.Text = ""
        '
        'Panel24
        '
        Me.Panel24.Visible = False
        Me.Panel24.Location = New System.Drawing.Point(4, 587)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(20, 14)
        Me.Panel24.TabIndex = 95
        '
        'IrsForm1099LtcUc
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
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.lblTaxCount)
        Me.Controls.Add(Me.Panel24)
        Me.Name = "IrsForm1099LtcUc"
        Me.Size = New System.Drawing.Size(762, 607)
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
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
