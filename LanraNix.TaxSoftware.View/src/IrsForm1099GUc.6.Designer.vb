Partial Class IrsForm1099GUc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label24_0 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtBox2TaxYear = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtAmtFederalTax = New System.Windows.Forms.TextBox()
        Me.chkIsTradeIncome = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtAmtMarketGain = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.txtState2 = New System.Windows.Forms.TextBox()
        Me.txtState1 = New System.Windows.Forms.TextBox()
        Me.txtStateIDNo2 = New System.Windows.Forms.TextBox()
        Me.txtStateIDNo1 = New System.Windows.Forms.TextBox()
        Me.txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
        Me.txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtAmtRTAA = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.chkIsSsnRecipient = New System.Windows.Forms.CheckBox()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtAmtAgriculture = New System.Windows.Forms.TextBox()
        Me.Label24_17 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtAmtGrants = New System.Windows.Forms.TextBox()
        Me.Label24_8 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.lblSSNMessage = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtAmtStateRefunds = New System.Windows.Forms.TextBox()
        Me.Label24_12 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.txtAmtUnemployment = New System.Windows.Forms.TextBox()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.chkIsSecondTaxIdNotice = New System.Windows.Forms.CheckBox()
        Me.Panel3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.chkIsVoid)
        Me.Panel3.Controls.Add(Me.chkIsCorrected)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.lblFormYear)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label24_0)
        Me.Panel3.Controls.Add(Me.lblInstruction)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(760, 44)
        Me.Panel3.TabIndex = 0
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
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(190, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 16)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Form 1099-G"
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
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(350, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(250, 16)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Certain Government Payments"
        '
        'Label24_0
        '
        Me.Label24_0.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_0.Location = New System.Drawing.Point(610, 6)
        Me.Label24_0.Name = "Label24_0"
        Me.Label24_0.Size = New System.Drawing.Size(140, 14)
        Me.Label24_0.TabIndex = 6
        Me.Label24_0.Text = "OMB No. 1545-0120"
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
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label15)
        Me.Panel10.Controls.Add(Me.txtFilerName)
        Me.Panel10.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel10.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel10.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel10.Controls.Add(Me.txtFilerPhone)
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(0, 44)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(380, 124)
        Me.Panel10.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label15.Location = New System.Drawing.Point(2, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(374, 14)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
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
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label3)
        Me.Panel11.Controls.Add(Me.Label2)
        Me.Panel11.Controls.Add(Me.Label4)
        Me.Panel11.Controls.Add(Me.txtAmtUnemployment)
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(380, 44)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(190, 124)
        Me.Panel11.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(2, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 14)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "1"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(26, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 14)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Unemployment compensation"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(2, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(10, 14)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "$"
        '
        'txtAmtUnemployment
        '
        Me.txtAmtUnemployment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtUnemployment.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtUnemployment.Name = "txtAmtUnemployment"
        Me.txtAmtUnemployment.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtUnemployment.TabIndex = 19
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label8)
        Me.Panel12.Controls.Add(Me.Label19)
        Me.Panel12.Controls.Add(Me.Label36)
        Me.Panel12.Controls.Add(Me.txtAmtStateRefunds)
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(570, 44)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(190, 124)
        Me.Panel12.TabIndex = 20
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(2, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 14)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "2"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label19.Location = New System.Drawing.Point(26, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(160, 14)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "State or local income tax refunds, credits, or offsets"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label36.Location = New System.Drawing.Point(2, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(10, 14)
        Me.Label36.TabIndex = 23
        Me.Label36.Text = "$"
        '
        'txtAmtStateRefunds
        '
        Me.txtAmtStateRefunds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtStateRefunds.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtStateRefunds.Name = "txtAmtStateRefunds"
        Me.txtAmtStateRefunds.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtStateRefunds.TabIndex = 24
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Label6)
        Me.Panel18.Controls.Add(Me.txtFederalNum)
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(0, 168)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(190, 62)
        Me.Panel18.TabIndex = 25
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label6.Location = New System.Drawing.Point(2, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(184, 14)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "PAYER'S TIN"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFederalNum.Location = New System.Drawing.Point(4, 18)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.Size = New System.Drawing.Size(180, 18)
        Me.txtFederalNum.TabIndex = 27
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel2.Controls.Add(Me.chkIsSsnRecipient)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(190, 168)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(190, 62)
        Me.Panel2.TabIndex = 28
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label16.Location = New System.Drawing.Point(2, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(184, 14)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "RECIPIENT'S TIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(4, 18)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(180, 18)
        Me.txtTaxpayerNo.TabIndex = 30
        '
        'chkIsSsnRecipient
        '
        Me.chkIsSsnRecipient.Location = New System.Drawing.Point(4, 39)
        Me.chkIsSsnRecipient.Name = "chkIsSsnRecipient"
        Me.chkIsSsnRecipient.Size = New System.Drawing.Size(180, 18)
        Me.chkIsSsnRecipient.TabIndex = 31
        Me.chkIsSsnRecipient.Text = "SSN"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.txtBox2TaxYear)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(380, 168)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(190, 62)
        Me.Panel4.TabIndex = 32
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(2, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 14)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "3"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label7.Location = New System.Drawing.Point(26, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 14)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Box 2 amount is for tax year"
        '
        'txtBox2TaxYear
        '
        Me.txtBox2TaxYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBox2TaxYear.Location = New System.Drawing.Point(4, 18)
        Me.txtBox2TaxYear.Name = "txtBox2TaxYear"
        Me.txtBox2TaxYear.Size = New System.Drawing.Size(180, 18)
        Me.txtBox2TaxYear.TabIndex = 35
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label21)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Controls.Add(Me.txtAmtFederalTax)
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(570, 168)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(190, 62)
        Me.Panel8.TabIndex = 36
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(2, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 14)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "4"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label5.Location = New System.Drawing.Point(26, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 14)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Federal income tax withheld"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label11.Location = New System.Drawing.Point(2, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 14)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "$"
        '
        'txtAmtFederalTax
        '
        Me.txtAmtFederalTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFederalTax.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtFederalTax.Name = "txtAmtFederalTax"
        Me.txtAmtFederalTax.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtFederalTax.TabIndex = 40
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label23)
        Me.Panel19.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel19.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel19.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel19.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel19.Controls.Add(Me.txtCompanyName)
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Location = New System.Drawing.Point(0, 230)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(380, 126)
        Me.Panel19.TabIndex = 41
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label23.Location = New System.Drawing.Point(2, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(374, 14)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "RECIPIENT'S name (first, middle initial, last, suffix) and company name"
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
        'txtCompanyName
        '
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtCompanyName.Location = New System.Drawing.Point(4, 102)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(370, 18)
        Me.txtCompanyName.TabIndex = 47
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label73)
        Me.Panel5.Controls.Add(Me.Label72)
        Me.Panel5.Controls.Add(Me.Label70)
        Me.Panel5.Controls.Add(Me.txtAmtRTAA)
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(380, 230)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(190, 126)
        Me.Panel5.TabIndex = 48
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label73.Location = New System.Drawing.Point(2, 2)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(24, 14)
        Me.Label73.TabIndex = 49
        Me.Label73.Text = "5"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label72.Location = New System.Drawing.Point(26, 2)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(160, 14)
        Me.Label72.TabIndex = 50
        Me.Label72.Text = "RTAA payments"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label70.Location = New System.Drawing.Point(2, 20)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(10, 14)
        Me.Label70.TabIndex = 51
        Me.Label70.Text = "$"
        '
        'txtAmtRTAA
        '
        Me.txtAmtRTAA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtRTAA.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtRTAA.Name = "txtAmtRTAA"
        Me.txtAmtRTAA.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtRTAA.TabIndex = 52
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.Label71)
        Me.Panel24.Controls.Add(Me.Label66)
        Me.Panel24.Controls.Add(Me.Label69)
        Me.Panel24.Controls.Add(Me.txtAmtGrants)
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(570, 230)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(190, 126)
        Me.Panel24.TabIndex = 53
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label71.Location = New System.Drawing.Point(2, 2)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 14)
        Me.Label71.TabIndex = 54
        Me.Label71.Text = "6"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label66.Location = New System.Drawing.Point(26, 2)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(160, 14)
        Me.Label66.TabIndex = 55
        Me.Label66.Text = "Taxable grants"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label69.Location = New System.Drawing.Point(2, 20)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(10, 14)
        Me.Label69.TabIndex = 56
        Me.Label69.Text = "$"
        '
        'txtAmtGrants
        '
        Me.txtAmtGrants.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtGrants.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtGrants.Name = "txtAmtGrants"
        Me.txtAmtGrants.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtGrants.TabIndex = 57
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel1.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel1.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(0, 356)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(380, 84)
        Me.Panel1.TabIndex = 58
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label67.Location = New System.Drawing.Point(2, 2)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(374, 14)
        Me.Label67.TabIndex = 59
        Me.Label67.Text = "Street address (including apt. no.), city or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(4, 18)
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientAddressLine1.TabIndex = 60
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(4, 39)
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientAddressLine2.TabIndex = 61
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(4, 60)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientAddressCityStateZip.TabIndex = 62
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label68)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Label29)
        Me.Panel6.Controls.Add(Me.txtAmtAgriculture)
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(380, 356)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(190, 84)
        Me.Panel6.TabIndex = 63
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label68.Location = New System.Drawing.Point(2, 2)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(24, 14)
        Me.Label68.TabIndex = 64
        Me.Label68.Text = "7"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label12.Location = New System.Drawing.Point(26, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 14)
        Me.Label12.TabIndex = 65
        Me.Label12.Text = "Agriculture payments"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label29.Location = New System.Drawing.Point(2, 20)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(10, 14)
        Me.Label29.TabIndex = 66
        Me.Label29.Text = "$"
        '
        'txtAmtAgriculture
        '
        Me.txtAmtAgriculture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtAgriculture.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtAgriculture.Name = "txtAmtAgriculture"
        Me.txtAmtAgriculture.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtAgriculture.TabIndex = 67
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label43)
        Me.Panel7.Controls.Add(Me.chkIsTradeIncome)
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(570, 356)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(190, 84)
        Me.Panel7.TabIndex = 68
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.Location = New System.Drawing.Point(2, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 14)
        Me.Label43.TabIndex = 69
        Me.Label43.Text = "8"
        '
        'chkIsTradeIncome
        '
        Me.chkIsTradeIncome.Location = New System.Drawing.Point(4, 18)
        Me.chkIsTradeIncome.Name = "chkIsTradeIncome"
        Me.chkIsTradeIncome.Size = New System.Drawing.Size(180, 18)
        Me.chkIsTradeIncome.TabIndex = 70
        Me.chkIsTradeIncome.Text = "If checked, box 2 is trade or business income"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label10)
        Me.Panel9.Controls.Add(Me.txtAccountNumber)
        Me.Panel9.Controls.Add(Me.chkIsSecondTaxIdNotice)
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(0, 440)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(190, 62)
        Me.Panel9.TabIndex = 71
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label10.Location = New System.Drawing.Point(2, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(184, 14)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(180, 18)
        Me.txtAccountNumber.TabIndex = 73
        '
        'chkIsSecondTaxIdNotice
        '
        Me.chkIsSecondTaxIdNotice.Location = New System.Drawing.Point(4, 39)
        Me.chkIsSecondTaxIdNotice.Name = "chkIsSecondTaxIdNotice"
        Me.chkIsSecondTaxIdNotice.Size = New System.Drawing.Size(180, 18)
        Me.chkIsSecondTaxIdNotice.TabIndex = 74
        Me.chkIsSecondTaxIdNotice.Text = "2nd TIN not."
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Label32)
        Me.Panel27.Controls.Add(Me.Label46)
        Me.Panel27.Controls.Add(Me.Label45)
        Me.Panel27.Controls.Add(Me.txtAmtMarketGain)
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Location = New System.Drawing.Point(190, 440)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(190, 62)
        Me.Panel27.TabIndex = 75
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 14)
        Me.Label32.TabIndex = 76
        Me.Label32.Text = "9"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label46.Location = New System.Drawing.Point(26, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(160, 14)
        Me.Label46.TabIndex = 77
        Me.Label46.Text = "Market gain"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label45.Location = New System.Drawing.Point(2, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(10, 14)
        Me.Label45.TabIndex = 78
        Me.Label45.Text = "$"
        '
        'txtAmtMarketGain
        '
        Me.txtAmtMarketGain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtMarketGain.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtMarketGain.Name = "txtAmtMarketGain"
        Me.txtAmtMarketGain.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtMarketGain.TabIndex = 79
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.Label41)
        Me.Panel26.Controls.Add(Me.Label59)
        Me.Panel26.Controls.Add(Me.txtState1)
        Me.Panel26.Controls.Add(Me.txtState2)
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Location = New System.Drawing.Point(380, 440)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(126, 62)
        Me.Panel26.TabIndex = 80
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label41.Location = New System.Drawing.Point(2, 2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 14)
        Me.Label41.TabIndex = 81
        Me.Label41.Text = "10a"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label59.Location = New System.Drawing.Point(26, 2)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(96, 14)
        Me.Label59.TabIndex = 82
        Me.Label59.Text = "State"
        '
        'txtState1
        '
        Me.txtState1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState1.Location = New System.Drawing.Point(4, 18)
        Me.txtState1.Name = "txtState1"
        Me.txtState1.Size = New System.Drawing.Size(116, 18)
        Me.txtState1.TabIndex = 83
        '
        'txtState2
        '
        Me.txtState2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState2.Location = New System.Drawing.Point(4, 39)
        Me.txtState2.Name = "txtState2"
        Me.txtState2.Size = New System.Drawing.Size(116, 18)
        Me.txtState2.TabIndex = 84
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Label42)
        Me.Panel25.Controls.Add(Me.Label40)
        Me.Panel25.Controls.Add(Me.txtStateIDNo1)
        Me.Panel25.Controls.Add(Me.txtStateIDNo2)
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Location = New System.Drawing.Point(506, 440)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(127, 62)
        Me.Panel25.TabIndex = 85
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(2, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 14)
        Me.Label42.TabIndex = 86
        Me.Label42.Text = "10b"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label40.Location = New System.Drawing.Point(26, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(97, 14)
        Me.Label40.TabIndex = 87
        Me.Label40.Text = "State identification no."
        '
        'txtStateIDNo1
        '
        Me.txtStateIDNo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIDNo1.Location = New System.Drawing.Point(4, 18)
        Me.txtStateIDNo1.Name = "txtStateIDNo1"
        Me.txtStateIDNo1.Size = New System.Drawing.Size(117, 18)
        Me.txtStateIDNo1.TabIndex = 88
        '
        'txtStateIDNo2
        '
        Me.txtStateIDNo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIDNo2.Location = New System.Drawing.Point(4, 39)
        Me.txtStateIDNo2.Name = "txtStateIDNo2"
        Me.txtStateIDNo2.Size = New System.Drawing.Size(117, 18)
        Me.txtStateIDNo2.TabIndex = 89
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Label37)
        Me.Panel28.Controls.Add(Me.Label38)
        Me.Panel28.Controls.Add(Me.Label39)
        Me.Panel28.Controls.Add(Me.txtStateTaxWithheld1)
        Me.Panel28.Controls.Add(Me.Label14)
        Me.Panel28.Controls.Add(Me.txtStateTaxWithheld2)
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Location = New System.Drawing.Point(633, 440)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(127, 62)
        Me.Panel28.TabIndex = 90
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.Location = New System.Drawing.Point(2, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 14)
        Me.Label37.TabIndex = 91
        Me.Label37.Text = "11"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label38.Location = New System.Drawing.Point(26, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(97, 14)
        Me.Label38.TabIndex = 92
        Me.Label38.Text = "State income tax withheld"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(2, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(10, 14)
        Me.Label39.TabIndex = 93
        Me.Label39.Text = "$"
        '
        'txtStateTaxWithheld1
        '
        Me.txtStateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld1.Location = New System.Drawing.Point(14, 18)
        Me.txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        Me.txtStateTaxWithheld1.Size = New System.Drawing.Size(107, 18)
        Me.txtStateTaxWithheld1.TabIndex = 94
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label14.Location = New System.Drawing.Point(2, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(10, 14)
        Me.Label14.TabIndex = 95
        Me.Label14.Text = "$"
        '
        'txtStateTaxWithheld2
        '
        Me.txtStateTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld2.Location = New System.Drawing.Point(14, 39)
        Me.txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        Me.txtStateTaxWithheld2.Size = New System.Drawing.Size(107, 18)
        Me.txtStateTaxWithheld2.TabIndex = 96
        '
        'lblSSNMessage
        '
        Me.lblSSNMessage.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblSSNMessage.Location = New System.Drawing.Point(4, 504)
        Me.lblSSNMessage.Name = "lblSSNMessage"
        Me.lblSSNMessage.Size = New System.Drawing.Size(500, 14)
        Me.lblSSNMessage.TabIndex = 97
        Me.lblSSNMessage.Text = ""
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label30.Location = New System.Drawing.Point(4, 538)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(120, 14)
        Me.Label30.TabIndex = 98
        Me.Label30.Text = "Form 1099-G"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label17.Location = New System.Drawing.Point(128, 538)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 14)
        Me.Label17.TabIndex = 99
        Me.Label17.Text = "Cat. No. 14438M"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(252, 538)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 14)
        Me.Label20.TabIndex = 100
        Me.Label20.Text = "www.irs.gov/Form1099G"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label57.Location = New System.Drawing.Point(376, 538)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(250, 14)
        Me.Label57.TabIndex = 101
        Me.Label57.Text = "Department of the Treasury - Internal Revenue Service"
        '
        'Label24_17
        '
        Me.Label24_17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_17.Location = New System.Drawing.Point(630, 538)
        Me.Label24_17.Name = "Label24_17"
        Me.Label24_17.Size = New System.Drawing.Size(120, 14)
        Me.Label24_17.TabIndex = 102
        Me.Label24_17.Text = "Copy A"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label33.Location = New System.Drawing.Point(4, 553)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(250, 14)
        Me.Label33.TabIndex = 103
        Me.Label33.Text = "For Internal Revenue Service Center"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label18.Location = New System.Drawing.Point(258, 553)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 14)
        Me.Label18.TabIndex = 104
        Me.Label18.Text = "File with Form 1096."
        '
        'Label24_8
        '
        Me.Label24_8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_8.Location = New System.Drawing.Point(382, 553)
        Me.Label24_8.Name = "Label24_8"
        Me.Label24_8.Size = New System.Drawing.Size(250, 14)
        Me.Label24_8.TabIndex = 105
        Me.Label24_8.Text = "Do Not Cut or Separate Forms on This Page"
        '
        'Label24_12
        '
        Me.Label24_12.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_12.Location = New System.Drawing.Point(4, 568)
        Me.Label24_12.Name = "Label24_12"
        Me.Label24_12.Size = New System.Drawing.Size(250, 14)
        Me.Label24_12.TabIndex = 106
        Me.Label24_12.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the General Instructions."
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label22.Location = New System.Drawing.Point(258, 568)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 14)
        Me.Label22.TabIndex = 107
        Me.Label22.Text = "Copy B"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label1.Location = New System.Drawing.Point(382, 568)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 14)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "For Recipient"
        '
        'IrsForm1099GUc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.lblSSNMessage)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label24_17)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label24_8)
        Me.Controls.Add(Me.Label24_12)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label1)
        Me.Name = "IrsForm1099GUc"
        Me.Size = New System.Drawing.Size(762, 584)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
