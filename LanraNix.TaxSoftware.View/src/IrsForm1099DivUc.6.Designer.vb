Partial Class IrsForm1099DivUc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.chkIsFatcaFilingRequirement = New System.Windows.Forms.CheckBox()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.chkIsSecondTaxIdNotice = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lblTaxCount = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label24_17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtAmtNonDividend = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtAmtTotalCapital = New System.Windows.Forms.TextBox()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtAmtSec1202Gain = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtAmtSec1250Gain = New System.Windows.Forms.TextBox()
        Me.txtAmtCollectibles = New System.Windows.Forms.TextBox()
        Me.txtState2 = New System.Windows.Forms.TextBox()
        Me.txtState1 = New System.Windows.Forms.TextBox()
        Me.txtStateIDNo2 = New System.Windows.Forms.TextBox()
        Me.txtStateIDNo1 = New System.Windows.Forms.TextBox()
        Me.txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
        Me.txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.txtSection199A = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtCountryPossession = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtAmtForeignTax = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtAmtNonCashLiquidation = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtAmtCashLiquidation = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtAmtExpenses = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtAmtFederalTax = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtAmtQualifiedDividends = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtAmtBondInterest = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtAmtExemptInterest = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtAmtTotalDividends = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblEfileMsg = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel6.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.chkIsVoid)
        Me.Panel6.Controls.Add(Me.chkIsCorrected)
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Controls.Add(Me.lblFormYear)
        Me.Panel6.Controls.Add(Me.Label29)
        Me.Panel6.Controls.Add(Me.Label38)
        Me.Panel6.Controls.Add(Me.lblInstruction)
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(760, 44)
        Me.Panel6.TabIndex = 0
        '
        'chkIsVoid
        '
        Me.chkIsVoid.Location = New System.Drawing.Point(6, 4)
        Me.chkIsVoid.Name = "chkIsVoid"
        Me.chkIsVoid.Size = New System.Drawing.Size(60, 18)
        Me.chkIsVoid.TabIndex = 1
        Me.chkIsVoid.Text = "VOID"
        '
        'chkIsCorrected
        '
        Me.chkIsCorrected.Location = New System.Drawing.Point(70, 4)
        Me.chkIsCorrected.Name = "chkIsCorrected"
        Me.chkIsCorrected.Size = New System.Drawing.Size(100, 18)
        Me.chkIsCorrected.TabIndex = 2
        Me.chkIsCorrected.Text = "CORRECTED"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.Location = New System.Drawing.Point(190, 6)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 16)
        Me.Label32.TabIndex = 3
        Me.Label32.Text = "Form 1099-DIV"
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
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.Location = New System.Drawing.Point(350, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(250, 16)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Dividends and Distributions"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label38.Location = New System.Drawing.Point(610, 6)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(140, 14)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "OMB No. 1545-0110"
        '
        'lblInstruction
        '
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblInstruction.Location = New System.Drawing.Point(660, 24)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(95, 16)
        Me.lblInstruction.TabIndex = 7
        Me.lblInstruction.Text = "Instructions"
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Label1)
        Me.Panel28.Controls.Add(Me.txtFilerName)
        Me.Panel28.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel28.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel28.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel28.Controls.Add(Me.txtFilerPhone)
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Location = New System.Drawing.Point(0, 44)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(380, 124)
        Me.Panel28.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label1.Location = New System.Drawing.Point(2, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(374, 14)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
        '
        'txtFilerName
        '
        Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerName.Location = New System.Drawing.Point(4, 18)
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.Size = New System.Drawing.Size(370, 18)
        Me.txtFilerName.TabIndex = 10
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(4, 39)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(370, 18)
        Me.txtFilerAddressLine1.TabIndex = 11
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(4, 60)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(370, 18)
        Me.txtFilerAddressLine2.TabIndex = 12
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(4, 81)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(370, 18)
        Me.txtFilerAddressCityStateZip.TabIndex = 13
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerPhone.Location = New System.Drawing.Point(4, 102)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.Size = New System.Drawing.Size(370, 18)
        Me.txtFilerPhone.TabIndex = 14
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.Label33)
        Me.Panel5.Controls.Add(Me.Label56)
        Me.Panel5.Controls.Add(Me.txtAmtTotalDividends)
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(380, 44)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(190, 124)
        Me.Panel5.TabIndex = 15
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.Location = New System.Drawing.Point(2, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 14)
        Me.Label26.TabIndex = 16
        Me.Label26.Text = "1a"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label33.Location = New System.Drawing.Point(26, 2)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(160, 14)
        Me.Label33.TabIndex = 17
        Me.Label33.Text = "Total ordinary dividends"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label56.Location = New System.Drawing.Point(2, 20)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(10, 14)
        Me.Label56.TabIndex = 18
        Me.Label56.Text = "$"
        '
        'txtAmtTotalDividends
        '
        Me.txtAmtTotalDividends.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtTotalDividends.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtTotalDividends.Name = "txtAmtTotalDividends"
        Me.txtAmtTotalDividends.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtTotalDividends.TabIndex = 19
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label45)
        Me.Panel9.Controls.Add(Me.Label22)
        Me.Panel9.Controls.Add(Me.Label19)
        Me.Panel9.Controls.Add(Me.txtAmtQualifiedDividends)
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(570, 44)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(190, 124)
        Me.Panel9.TabIndex = 20
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label45.Location = New System.Drawing.Point(2, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(24, 14)
        Me.Label45.TabIndex = 21
        Me.Label45.Text = "1b"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label22.Location = New System.Drawing.Point(26, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(160, 14)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "Qualified dividends"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label19.Location = New System.Drawing.Point(2, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(10, 14)
        Me.Label19.TabIndex = 23
        Me.Label19.Text = "$"
        '
        'txtAmtQualifiedDividends
        '
        Me.txtAmtQualifiedDividends.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtQualifiedDividends.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtQualifiedDividends.Name = "txtAmtQualifiedDividends"
        Me.txtAmtQualifiedDividends.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtQualifiedDividends.TabIndex = 24
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label24_17)
        Me.Panel10.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(0, 168)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(190, 40)
        Me.Panel10.TabIndex = 25
        '
        'Label24_17
        '
        Me.Label24_17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_17.Location = New System.Drawing.Point(2, 2)
        Me.Label24_17.Name = "Label24_17"
        Me.Label24_17.Size = New System.Drawing.Size(184, 14)
        Me.Label24_17.TabIndex = 26
        Me.Label24_17.Text = "PAYER'S TIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(4, 18)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(180, 18)
        Me.txtTaxpayerNo.TabIndex = 27
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label20)
        Me.Panel16.Controls.Add(Me.txtFederalNum)
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Location = New System.Drawing.Point(190, 168)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(190, 40)
        Me.Panel16.TabIndex = 28
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(2, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(184, 14)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "RECIPIENT'S TIN"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFederalNum.Location = New System.Drawing.Point(4, 18)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.Size = New System.Drawing.Size(180, 18)
        Me.txtFederalNum.TabIndex = 30
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.Label30)
        Me.Panel24.Controls.Add(Me.Label14)
        Me.Panel24.Controls.Add(Me.Label27)
        Me.Panel24.Controls.Add(Me.txtAmtTotalCapital)
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(380, 168)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(190, 40)
        Me.Panel24.TabIndex = 31
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(2, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 14)
        Me.Label30.TabIndex = 32
        Me.Label30.Text = "2a"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label14.Location = New System.Drawing.Point(26, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 14)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Total capital gain distr."
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label27.Location = New System.Drawing.Point(2, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(10, 14)
        Me.Label27.TabIndex = 34
        Me.Label27.Text = "$"
        '
        'txtAmtTotalCapital
        '
        Me.txtAmtTotalCapital.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtTotalCapital.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtTotalCapital.Name = "txtAmtTotalCapital"
        Me.txtAmtTotalCapital.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtTotalCapital.TabIndex = 35
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label15)
        Me.Panel12.Controls.Add(Me.Label36)
        Me.Panel12.Controls.Add(Me.Label2)
        Me.Panel12.Controls.Add(Me.txtAmtSec1250Gain)
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(570, 168)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(190, 40)
        Me.Panel12.TabIndex = 36
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(2, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(24, 14)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "2b"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label36.Location = New System.Drawing.Point(26, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(160, 14)
        Me.Label36.TabIndex = 38
        Me.Label36.Text = "Unrecap. Sec. 1250 gain"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(2, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 14)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "$"
        '
        'txtAmtSec1250Gain
        '
        Me.txtAmtSec1250Gain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtSec1250Gain.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtSec1250Gain.Name = "txtAmtSec1250Gain"
        Me.txtAmtSec1250Gain.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtSec1250Gain.TabIndex = 40
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel1.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel1.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel1.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(0, 208)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(380, 104)
        Me.Panel1.TabIndex = 41
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(2, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(374, 14)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "RECIPIENT'S name (first, middle initial, last, suffix)"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(4, 18)
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientNameFirst.TabIndex = 43
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(4, 39)
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientNameMiddleInitial.TabIndex = 44
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(4, 60)
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientNameLast.TabIndex = 45
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(4, 81)
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientNameSuffix.TabIndex = 46
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label4)
        Me.Panel11.Controls.Add(Me.Label8)
        Me.Panel11.Controls.Add(Me.Label16)
        Me.Panel11.Controls.Add(Me.txtAmtSec1202Gain)
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(380, 208)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(190, 104)
        Me.Panel11.TabIndex = 47
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(2, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 14)
        Me.Label4.TabIndex = 48
        Me.Label4.Text = "2c"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label8.Location = New System.Drawing.Point(26, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 14)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Section 1202 gain"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label16.Location = New System.Drawing.Point(2, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(10, 14)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "$"
        '
        'txtAmtSec1202Gain
        '
        Me.txtAmtSec1202Gain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtSec1202Gain.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtSec1202Gain.Name = "txtAmtSec1202Gain"
        Me.txtAmtSec1202Gain.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtSec1202Gain.TabIndex = 51
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txtAmtCollectibles)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(570, 208)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(190, 104)
        Me.Panel2.TabIndex = 52
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(2, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 14)
        Me.Label13.TabIndex = 53
        Me.Label13.Text = "2d"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label37.Location = New System.Drawing.Point(26, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(160, 14)
        Me.Label37.TabIndex = 54
        Me.Label37.Text = "Collectibles (28%) gain"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label6.Location = New System.Drawing.Point(2, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 14)
        Me.Label6.TabIndex = 55
        Me.Label6.Text = "$"
        '
        'txtAmtCollectibles
        '
        Me.txtAmtCollectibles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtCollectibles.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtCollectibles.Name = "txtAmtCollectibles"
        Me.txtAmtCollectibles.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtCollectibles.TabIndex = 56
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label11)
        Me.Panel15.Controls.Add(Me.txtCompanyName)
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(0, 312)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(380, 40)
        Me.Panel15.TabIndex = 57
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label11.Location = New System.Drawing.Point(2, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(374, 14)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "RECIPIENT'S company name"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtCompanyName.Location = New System.Drawing.Point(4, 18)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(370, 18)
        Me.txtCompanyName.TabIndex = 59
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.Label31)
        Me.Panel29.Controls.Add(Me.Label23)
        Me.Panel29.Controls.Add(Me.Label41)
        Me.Panel29.Controls.Add(Me.txtAmtNonDividend)
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Location = New System.Drawing.Point(380, 312)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(190, 40)
        Me.Panel29.TabIndex = 60
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.Location = New System.Drawing.Point(2, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 14)
        Me.Label31.TabIndex = 61
        Me.Label31.Text = "3"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label23.Location = New System.Drawing.Point(26, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 14)
        Me.Label23.TabIndex = 62
        Me.Label23.Text = "Nondividend distributions"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label41.Location = New System.Drawing.Point(2, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(10, 14)
        Me.Label41.TabIndex = 63
        Me.Label41.Text = "$"
        '
        'txtAmtNonDividend
        '
        Me.txtAmtNonDividend.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtNonDividend.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtNonDividend.Name = "txtAmtNonDividend"
        Me.txtAmtNonDividend.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtNonDividend.TabIndex = 64
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label17)
        Me.Panel20.Controls.Add(Me.Label35)
        Me.Panel20.Controls.Add(Me.Label39)
        Me.Panel20.Controls.Add(Me.txtAmtFederalTax)
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Location = New System.Drawing.Point(570, 312)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(190, 40)
        Me.Panel20.TabIndex = 65
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(2, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 14)
        Me.Label17.TabIndex = 66
        Me.Label17.Text = "4"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label35.Location = New System.Drawing.Point(26, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 14)
        Me.Label35.TabIndex = 67
        Me.Label35.Text = "Federal income tax withheld"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(2, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(10, 14)
        Me.Label39.TabIndex = 68
        Me.Label39.Text = "$"
        '
        'txtAmtFederalTax
        '
        Me.txtAmtFederalTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFederalTax.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtFederalTax.Name = "txtAmtFederalTax"
        Me.txtAmtFederalTax.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtFederalTax.TabIndex = 69
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label49)
        Me.Panel7.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel7.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel7.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(0, 352)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(380, 84)
        Me.Panel7.TabIndex = 70
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label49.Location = New System.Drawing.Point(2, 2)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(374, 14)
        Me.Label49.TabIndex = 71
        Me.Label49.Text = "Street address (including apt. no.), city or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(4, 18)
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientAddressLine1.TabIndex = 72
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(4, 39)
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientAddressLine2.TabIndex = 73
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(4, 60)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientAddressCityStateZip.TabIndex = 74
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label53)
        Me.Panel8.Controls.Add(Me.Label51)
        Me.Panel8.Controls.Add(Me.Label52)
        Me.Panel8.Controls.Add(Me.txtSection199A)
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(380, 352)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(190, 84)
        Me.Panel8.TabIndex = 75
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label53.Location = New System.Drawing.Point(2, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(24, 14)
        Me.Label53.TabIndex = 76
        Me.Label53.Text = "5"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label51.Location = New System.Drawing.Point(26, 2)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(160, 14)
        Me.Label51.TabIndex = 77
        Me.Label51.Text = "Section 199A dividends"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label52.Location = New System.Drawing.Point(2, 20)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(10, 14)
        Me.Label52.TabIndex = 78
        Me.Label52.Text = "$"
        '
        'txtSection199A
        '
        Me.txtSection199A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSection199A.Location = New System.Drawing.Point(14, 18)
        Me.txtSection199A.Name = "txtSection199A"
        Me.txtSection199A.Size = New System.Drawing.Size(170, 18)
        Me.txtSection199A.TabIndex = 79
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label28)
        Me.Panel13.Controls.Add(Me.Label25)
        Me.Panel13.Controls.Add(Me.Label47)
        Me.Panel13.Controls.Add(Me.txtAmtExpenses)
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(570, 352)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(190, 84)
        Me.Panel13.TabIndex = 80
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(2, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 14)
        Me.Label28.TabIndex = 81
        Me.Label28.Text = "6"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label25.Location = New System.Drawing.Point(26, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(160, 14)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "Investment expenses"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label47.Location = New System.Drawing.Point(2, 20)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(10, 14)
        Me.Label47.TabIndex = 83
        Me.Label47.Text = "$"
        '
        'txtAmtExpenses
        '
        Me.txtAmtExpenses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtExpenses.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtExpenses.Name = "txtAmtExpenses"
        Me.txtAmtExpenses.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtExpenses.TabIndex = 84
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Label12)
        Me.Panel17.Controls.Add(Me.txtAccountNumber)
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(0, 436)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(190, 40)
        Me.Panel17.TabIndex = 85
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label12.Location = New System.Drawing.Point(2, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(184, 14)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(180, 18)
        Me.txtAccountNumber.TabIndex = 87
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.chkIsFatcaFilingRequirement)
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Location = New System.Drawing.Point(190, 436)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(190, 40)
        Me.Panel19.TabIndex = 88
        '
        'chkIsFatcaFilingRequirement
        '
        Me.chkIsFatcaFilingRequirement.Location = New System.Drawing.Point(4, 18)
        Me.chkIsFatcaFilingRequirement.Name = "chkIsFatcaFilingRequirement"
        Me.chkIsFatcaFilingRequirement.Size = New System.Drawing.Size(180, 18)
        Me.chkIsFatcaFilingRequirement.TabIndex = 89
        Me.chkIsFatcaFilingRequirement.Text = "FATCA filing requirement"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label55)
        Me.Panel3.Controls.Add(Me.Label54)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txtAmtForeignTax)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(380, 436)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(190, 40)
        Me.Panel3.TabIndex = 90
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(24, 14)
        Me.Label55.TabIndex = 91
        Me.Label55.Text = "7"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label54.Location = New System.Drawing.Point(26, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(160, 14)
        Me.Label54.TabIndex = 92
        Me.Label54.Text = "Foreign tax paid"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label5.Location = New System.Drawing.Point(2, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 14)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "$"
        '
        'txtAmtForeignTax
        '
        Me.txtAmtForeignTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtForeignTax.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtForeignTax.Name = "txtAmtForeignTax"
        Me.txtAmtForeignTax.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtForeignTax.TabIndex = 94
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Label7)
        Me.Panel27.Controls.Add(Me.Label42)
        Me.Panel27.Controls.Add(Me.txtCountryPossession)
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Location = New System.Drawing.Point(570, 436)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(190, 40)
        Me.Panel27.TabIndex = 95
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(2, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 14)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "8"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label42.Location = New System.Drawing.Point(26, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(160, 14)
        Me.Label42.TabIndex = 97
        Me.Label42.Text = "Foreign country or U.S. possession"
        '
        'txtCountryPossession
        '
        Me.txtCountryPossession.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCountryPossession.Location = New System.Drawing.Point(4, 18)
        Me.txtCountryPossession.Name = "txtCountryPossession"
        Me.txtCountryPossession.Size = New System.Drawing.Size(180, 18)
        Me.txtCountryPossession.TabIndex = 98
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.chkIsSecondTaxIdNotice)
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Location = New System.Drawing.Point(0, 476)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(190, 40)
        Me.Panel26.TabIndex = 99
        '
        'chkIsSecondTaxIdNotice
        '
        Me.chkIsSecondTaxIdNotice.Location = New System.Drawing.Point(4, 18)
        Me.chkIsSecondTaxIdNotice.Name = "chkIsSecondTaxIdNotice"
        Me.chkIsSecondTaxIdNotice.Size = New System.Drawing.Size(180, 18)
        Me.chkIsSecondTaxIdNotice.TabIndex = 100
        Me.chkIsSecondTaxIdNotice.Text = "2nd TIN not."
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Label18)
        Me.Panel25.Controls.Add(Me.Label24)
        Me.Panel25.Controls.Add(Me.Label10)
        Me.Panel25.Controls.Add(Me.txtAmtCashLiquidation)
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Location = New System.Drawing.Point(190, 476)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(190, 40)
        Me.Panel25.TabIndex = 101
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(2, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 14)
        Me.Label18.TabIndex = 102
        Me.Label18.Text = "9"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24.Location = New System.Drawing.Point(26, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(160, 14)
        Me.Label24.TabIndex = 103
        Me.Label24.Text = "Cash liquidation distributions"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label10.Location = New System.Drawing.Point(2, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 14)
        Me.Label10.TabIndex = 104
        Me.Label10.Text = "$"
        '
        'txtAmtCashLiquidation
        '
        Me.txtAmtCashLiquidation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtCashLiquidation.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtCashLiquidation.Name = "txtAmtCashLiquidation"
        Me.txtAmtCashLiquidation.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtCashLiquidation.TabIndex = 105
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.Label73)
        Me.Panel21.Controls.Add(Me.Label72)
        Me.Panel21.Controls.Add(Me.Label70)
        Me.Panel21.Controls.Add(Me.txtAmtNonCashLiquidation)
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Location = New System.Drawing.Point(380, 476)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(190, 40)
        Me.Panel21.TabIndex = 106
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label73.Location = New System.Drawing.Point(2, 2)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(24, 14)
        Me.Label73.TabIndex = 107
        Me.Label73.Text = "10"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label72.Location = New System.Drawing.Point(26, 2)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(160, 14)
        Me.Label72.TabIndex = 108
        Me.Label72.Text = "Noncash liquidation distributions"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label70.Location = New System.Drawing.Point(2, 20)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(10, 14)
        Me.Label70.TabIndex = 109
        Me.Label70.Text = "$"
        '
        'txtAmtNonCashLiquidation
        '
        Me.txtAmtNonCashLiquidation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtNonCashLiquidation.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtNonCashLiquidation.Name = "txtAmtNonCashLiquidation"
        Me.txtAmtNonCashLiquidation.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtNonCashLiquidation.TabIndex = 110
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Label71)
        Me.Panel22.Controls.Add(Me.Label66)
        Me.Panel22.Controls.Add(Me.Label69)
        Me.Panel22.Controls.Add(Me.txtAmtExemptInterest)
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Location = New System.Drawing.Point(570, 476)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(190, 40)
        Me.Panel22.TabIndex = 111
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label71.Location = New System.Drawing.Point(2, 2)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 14)
        Me.Label71.TabIndex = 112
        Me.Label71.Text = "11"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label66.Location = New System.Drawing.Point(26, 2)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(160, 14)
        Me.Label66.TabIndex = 113
        Me.Label66.Text = "Exempt-interest dividends"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label69.Location = New System.Drawing.Point(2, 20)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(10, 14)
        Me.Label69.TabIndex = 114
        Me.Label69.Text = "$"
        '
        'txtAmtExemptInterest
        '
        Me.txtAmtExemptInterest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtExemptInterest.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtExemptInterest.Name = "txtAmtExemptInterest"
        Me.txtAmtExemptInterest.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtExemptInterest.TabIndex = 115
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label67)
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Controls.Add(Me.Label60)
        Me.Panel4.Controls.Add(Me.txtAmtBondInterest)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(0, 516)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(190, 62)
        Me.Panel4.TabIndex = 116
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label67.Location = New System.Drawing.Point(2, 2)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(24, 14)
        Me.Label67.TabIndex = 117
        Me.Label67.Text = "12"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label68.Location = New System.Drawing.Point(26, 2)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(160, 14)
        Me.Label68.TabIndex = 118
        Me.Label68.Text = "Specified private activity bond interest dividends"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label60.Location = New System.Drawing.Point(2, 20)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(10, 14)
        Me.Label60.TabIndex = 119
        Me.Label60.Text = "$"
        '
        'txtAmtBondInterest
        '
        Me.txtAmtBondInterest.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtBondInterest.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtBondInterest.Name = "txtAmtBondInterest"
        Me.txtAmtBondInterest.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtBondInterest.TabIndex = 120
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label58)
        Me.Panel14.Controls.Add(Me.Label59)
        Me.Panel14.Controls.Add(Me.txtState1)
        Me.Panel14.Controls.Add(Me.txtState2)
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Location = New System.Drawing.Point(190, 516)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(190, 62)
        Me.Panel14.TabIndex = 121
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label58.Location = New System.Drawing.Point(2, 2)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(24, 14)
        Me.Label58.TabIndex = 122
        Me.Label58.Text = "13"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label59.Location = New System.Drawing.Point(26, 2)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(160, 14)
        Me.Label59.TabIndex = 123
        Me.Label59.Text = "State"
        '
        'txtState1
        '
        Me.txtState1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState1.Location = New System.Drawing.Point(4, 18)
        Me.txtState1.Name = "txtState1"
        Me.txtState1.Size = New System.Drawing.Size(180, 18)
        Me.txtState1.TabIndex = 124
        '
        'txtState2
        '
        Me.txtState2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState2.Location = New System.Drawing.Point(4, 39)
        Me.txtState2.Name = "txtState2"
        Me.txtState2.Size = New System.Drawing.Size(180, 18)
        Me.txtState2.TabIndex = 125
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.Label63)
        Me.Panel30.Controls.Add(Me.Label61)
        Me.Panel30.Controls.Add(Me.txtStateIDNo1)
        Me.Panel30.Controls.Add(Me.txtStateIDNo2)
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Location = New System.Drawing.Point(380, 516)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(190, 62)
        Me.Panel30.TabIndex = 126
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label63.Location = New System.Drawing.Point(2, 2)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(24, 14)
        Me.Label63.TabIndex = 127
        Me.Label63.Text = "14"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label61.Location = New System.Drawing.Point(26, 2)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(160, 14)
        Me.Label61.TabIndex = 128
        Me.Label61.Text = "State identification no."
        '
        'txtStateIDNo1
        '
        Me.txtStateIDNo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIDNo1.Location = New System.Drawing.Point(4, 18)
        Me.txtStateIDNo1.Name = "txtStateIDNo1"
        Me.txtStateIDNo1.Size = New System.Drawing.Size(180, 18)
        Me.txtStateIDNo1.TabIndex = 129
        '
        'txtStateIDNo2
        '
        Me.txtStateIDNo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIDNo2.Location = New System.Drawing.Point(4, 39)
        Me.txtStateIDNo2.Name = "txtStateIDNo2"
        Me.txtStateIDNo2.Size = New System.Drawing.Size(180, 18)
        Me.txtStateIDNo2.TabIndex = 130
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Label62)
        Me.Panel18.Controls.Add(Me.Label43)
        Me.Panel18.Controls.Add(Me.Label9)
        Me.Panel18.Controls.Add(Me.txtStateTaxWithheld1)
        Me.Panel18.Controls.Add(Me.Label40)
        Me.Panel18.Controls.Add(Me.txtStateTaxWithheld2)
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(570, 516)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(190, 62)
        Me.Panel18.TabIndex = 131
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label62.Location = New System.Drawing.Point(2, 2)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(24, 14)
        Me.Label62.TabIndex = 132
        Me.Label62.Text = "15"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label43.Location = New System.Drawing.Point(26, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(160, 14)
        Me.Label43.TabIndex = 133
        Me.Label43.Text = "State tax withheld"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label9.Location = New System.Drawing.Point(2, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(10, 14)
        Me.Label9.TabIndex = 134
        Me.Label9.Text = "$"
        '
        'txtStateTaxWithheld1
        '
        Me.txtStateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld1.Location = New System.Drawing.Point(14, 18)
        Me.txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        Me.txtStateTaxWithheld1.Size = New System.Drawing.Size(170, 18)
        Me.txtStateTaxWithheld1.TabIndex = 135
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label40.Location = New System.Drawing.Point(2, 41)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(10, 14)
        Me.Label40.TabIndex = 136
        Me.Label40.Text = "$"
        '
        'txtStateTaxWithheld2
        '
        Me.txtStateTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld2.Location = New System.Drawing.Point(14, 39)
        Me.txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        Me.txtStateTaxWithheld2.Size = New System.Drawing.Size(170, 18)
        Me.txtStateTaxWithheld2.TabIndex = 137
        '
        'lblEfileMsg
        '
        Me.lblEfileMsg.ForeColor = System.Drawing.Color.Red
        Me.lblEfileMsg.Location = New System.Drawing.Point(4, 580)
        Me.lblEfileMsg.Name = "lblEfileMsg"
        Me.lblEfileMsg.Size = New System.Drawing.Size(500, 14)
        Me.lblEfileMsg.TabIndex = 138
        Me.lblEfileMsg.Text = ""
        '
        'lblTaxCount
        '
        Me.lblTaxCount.Location = New System.Drawing.Point(510, 580)
        Me.lblTaxCount.Name = "lblTaxCount"
        Me.lblTaxCount.Size = New System.Drawing.Size(246, 14)
        Me.lblTaxCount.TabIndex = 139
        Me.lblTaxCount.Text = ""
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label74.Location = New System.Drawing.Point(4, 598)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(120, 14)
        Me.Label74.TabIndex = 140
        Me.Label74.Text = "Form 1099-DIV"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label75.Location = New System.Drawing.Point(128, 598)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(120, 14)
        Me.Label75.TabIndex = 141
        Me.Label75.Text = "Cat. No. 14415N"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label76.Location = New System.Drawing.Point(252, 598)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(120, 14)
        Me.Label76.TabIndex = 142
        Me.Label76.Text = "www.irs.gov/Form1099DIV"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label21.Location = New System.Drawing.Point(376, 598)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(250, 14)
        Me.Label21.TabIndex = 143
        Me.Label21.Text = "Department of the Treasury - Internal Revenue Service"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label34.Location = New System.Drawing.Point(630, 598)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(120, 14)
        Me.Label34.TabIndex = 144
        Me.Label34.Text = "Copy A"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label44.Location = New System.Drawing.Point(4, 613)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(250, 14)
        Me.Label44.TabIndex = 145
        Me.Label44.Text = "For Internal Revenue Service Center"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label46.Location = New System.Drawing.Point(258, 613)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(120, 14)
        Me.Label46.TabIndex = 146
        Me.Label46.Text = "File with Form 1096."
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label50.Location = New System.Drawing.Point(382, 613)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(250, 14)
        Me.Label50.TabIndex = 147
        Me.Label50.Text = "Do Not Cut or Separate Forms on This Page"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label57.Location = New System.Drawing.Point(4, 628)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(250, 14)
        Me.Label57.TabIndex = 148
        Me.Label57.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the General Instructions."
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label48.Location = New System.Drawing.Point(258, 628)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(120, 14)
        Me.Label48.TabIndex = 149
        Me.Label48.Text = "Copy B"
        '
        'IrsForm1099DivUc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.lblEfileMsg)
        Me.Controls.Add(Me.lblTaxCount)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label48)
        Me.Name = "IrsForm1099DivUc"
        Me.Size = New System.Drawing.Size(762, 644)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
