Partial Class IrsForm1098Tuc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label24_0 = New System.Windows.Forms.Label()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label24_17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label24_10 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label24_8 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label24_12 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.chkMethod = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtQualifiledReceived = New System.Windows.Forms.TextBox()
        Me.txtAdjustCsholarships = New System.Windows.Forms.TextBox()
        Me.txtInsrefund = New System.Windows.Forms.TextBox()
        Me.chkIsSsnRecipient = New System.Windows.Forms.CheckBox()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.txtScholarships = New System.Windows.Forms.TextBox()
        Me.txtAdjustmentsYear = New System.Windows.Forms.TextBox()
        Me.chkBegininJanuary = New System.Windows.Forms.CheckBox()
        Me.chkGraduate = New System.Windows.Forms.CheckBox()
        Me.chkHalfTime = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.lblSSNMessage = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblEfileMsg = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtAmountsBilled = New System.Windows.Forms.TextBox()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.chkIsVoid)
        Me.Panel1.Controls.Add(Me.chkIsCorrected)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.lblFormYear)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label24_0)
        Me.Panel1.Controls.Add(Me.lblInstruction)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(760, 44)
        Me.Panel1.TabIndex = 0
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
        Me.Label25.Text = "Form 1098-T"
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
        Me.Label9.Text = "Tuition Statement"
        '
        'Label24_0
        '
        Me.Label24_0.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_0.Location = New System.Drawing.Point(610, 6)
        Me.Label24_0.Name = "Label24_0"
        Me.Label24_0.Size = New System.Drawing.Size(140, 14)
        Me.Label24_0.TabIndex = 6
        Me.Label24_0.Text = "OMB No. 1545-1574"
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
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.Label57)
        Me.Panel21.Controls.Add(Me.txtFilerName)
        Me.Panel21.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel21.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel21.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel21.Controls.Add(Me.txtFilerPhone)
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Location = New System.Drawing.Point(0, 44)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(380, 124)
        Me.Panel21.TabIndex = 8
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label57.Location = New System.Drawing.Point(2, 2)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(374, 14)
        Me.Label57.TabIndex = 9
        Me.Label57.Text = "FILER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone number"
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
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label24_17)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label24_10)
        Me.Panel2.Controls.Add(Me.txtQualifiledReceived)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(380, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(190, 124)
        Me.Panel2.TabIndex = 15
        '
        'Label24_17
        '
        Me.Label24_17.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_17.Location = New System.Drawing.Point(2, 2)
        Me.Label24_17.Name = "Label24_17"
        Me.Label24_17.Size = New System.Drawing.Size(24, 14)
        Me.Label24_17.TabIndex = 16
        Me.Label24_17.Text = "1"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label15.Location = New System.Drawing.Point(26, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 14)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "Payments received for qualified tuition and related expenses"
        '
        'Label24_10
        '
        Me.Label24_10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_10.Location = New System.Drawing.Point(2, 20)
        Me.Label24_10.Name = "Label24_10"
        Me.Label24_10.Size = New System.Drawing.Size(10, 14)
        Me.Label24_10.TabIndex = 18
        Me.Label24_10.Text = "$"
        '
        'txtQualifiledReceived
        '
        Me.txtQualifiledReceived.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtQualifiledReceived.Location = New System.Drawing.Point(14, 18)
        Me.txtQualifiledReceived.Name = "txtQualifiledReceived"
        Me.txtQualifiledReceived.Size = New System.Drawing.Size(170, 18)
        Me.txtQualifiledReceived.TabIndex = 19
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.txtAmountsBilled)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(570, 44)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(190, 124)
        Me.Panel3.TabIndex = 20
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.Location = New System.Drawing.Point(2, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(24, 14)
        Me.Label36.TabIndex = 21
        Me.Label36.Text = "2"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label38.Location = New System.Drawing.Point(26, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(160, 14)
        Me.Label38.TabIndex = 22
        Me.Label38.Text = "Amounts billed for qualified tuition and related expenses"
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
        'txtAmountsBilled
        '
        Me.txtAmountsBilled.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountsBilled.Location = New System.Drawing.Point(14, 18)
        Me.txtAmountsBilled.Name = "txtAmountsBilled"
        Me.txtAmountsBilled.Size = New System.Drawing.Size(170, 18)
        Me.txtAmountsBilled.TabIndex = 24
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label22)
        Me.Panel10.Controls.Add(Me.txtFederalNum)
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(0, 168)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(190, 62)
        Me.Panel10.TabIndex = 25
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label22.Location = New System.Drawing.Point(2, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(184, 14)
        Me.Label22.TabIndex = 26
        Me.Label22.Text = "FILER'S employer identification no."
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
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label1)
        Me.Panel11.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel11.Controls.Add(Me.lblSSNMessage)
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(190, 168)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(190, 62)
        Me.Panel11.TabIndex = 28
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label1.Location = New System.Drawing.Point(2, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 14)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "STUDENT'S TIN"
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
        'lblSSNMessage
        '
        Me.lblSSNMessage.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblSSNMessage.Location = New System.Drawing.Point(4, 40)
        Me.lblSSNMessage.Name = "lblSSNMessage"
        Me.lblSSNMessage.Size = New System.Drawing.Size(180, 14)
        Me.lblSSNMessage.TabIndex = 31
        Me.lblSSNMessage.Text = ""
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label2)
        Me.Panel12.Controls.Add(Me.chkMethod)
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(380, 168)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(380, 62)
        Me.Panel12.TabIndex = 32
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(2, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 14)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = "3"
        '
        'chkMethod
        '
        Me.chkMethod.Location = New System.Drawing.Point(4, 18)
        Me.chkMethod.Name = "chkMethod"
        Me.chkMethod.Size = New System.Drawing.Size(370, 18)
        Me.chkMethod.TabIndex = 34
        Me.chkMethod.Text = "If this box is checked, your educational institution changed its reporting method"
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label4)
        Me.Panel13.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel13.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel13.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel13.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(0, 230)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(380, 104)
        Me.Panel13.TabIndex = 35
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(2, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(374, 14)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "STUDENT'S name (first, middle initial, last, suffix)"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(4, 18)
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientNameFirst.TabIndex = 37
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(4, 39)
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientNameMiddleInitial.TabIndex = 38
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(4, 60)
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientNameLast.TabIndex = 39
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(4, 81)
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientNameSuffix.TabIndex = 40
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Controls.Add(Me.Label39)
        Me.Panel8.Controls.Add(Me.Label23)
        Me.Panel8.Controls.Add(Me.txtAdjustmentsYear)
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(380, 230)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(190, 104)
        Me.Panel8.TabIndex = 41
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(2, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 14)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "4"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(26, 2)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(160, 14)
        Me.Label39.TabIndex = 43
        Me.Label39.Text = "Adjustments made for a prior year"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label23.Location = New System.Drawing.Point(2, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(10, 14)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "$"
        '
        'txtAdjustmentsYear
        '
        Me.txtAdjustmentsYear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdjustmentsYear.Location = New System.Drawing.Point(14, 18)
        Me.txtAdjustmentsYear.Name = "txtAdjustmentsYear"
        Me.txtAdjustmentsYear.Size = New System.Drawing.Size(170, 18)
        Me.txtAdjustmentsYear.TabIndex = 45
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Label21)
        Me.Panel18.Controls.Add(Me.Label20)
        Me.Panel18.Controls.Add(Me.Label18)
        Me.Panel18.Controls.Add(Me.txtScholarships)
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(570, 230)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(190, 104)
        Me.Panel18.TabIndex = 46
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(2, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 14)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = "5"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(26, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(160, 14)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "Scholarships or grants"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label18.Location = New System.Drawing.Point(2, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 14)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "$"
        '
        'txtScholarships
        '
        Me.txtScholarships.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtScholarships.Location = New System.Drawing.Point(14, 18)
        Me.txtScholarships.Name = "txtScholarships"
        Me.txtScholarships.Size = New System.Drawing.Size(170, 18)
        Me.txtScholarships.TabIndex = 50
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label17)
        Me.Panel19.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel19.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel19.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Location = New System.Drawing.Point(0, 334)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(380, 84)
        Me.Panel19.TabIndex = 51
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label17.Location = New System.Drawing.Point(2, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(374, 14)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "Street address (including apt. no.), city or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(4, 18)
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientAddressLine1.TabIndex = 53
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(4, 39)
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientAddressLine2.TabIndex = 54
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(4, 60)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientAddressCityStateZip.TabIndex = 55
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label14)
        Me.Panel20.Controls.Add(Me.Label34)
        Me.Panel20.Controls.Add(Me.Label33)
        Me.Panel20.Controls.Add(Me.txtAdjustCsholarships)
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Location = New System.Drawing.Point(380, 334)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(190, 84)
        Me.Panel20.TabIndex = 56
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(2, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 14)
        Me.Label14.TabIndex = 57
        Me.Label14.Text = "6"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label34.Location = New System.Drawing.Point(26, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 14)
        Me.Label34.TabIndex = 58
        Me.Label34.Text = "Adjustments to scholarships or grants for a prior year"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label33.Location = New System.Drawing.Point(2, 20)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 14)
        Me.Label33.TabIndex = 59
        Me.Label33.Text = "$"
        '
        'txtAdjustCsholarships
        '
        Me.txtAdjustCsholarships.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdjustCsholarships.Location = New System.Drawing.Point(14, 18)
        Me.txtAdjustCsholarships.Name = "txtAdjustCsholarships"
        Me.txtAdjustCsholarships.Size = New System.Drawing.Size(170, 18)
        Me.txtAdjustCsholarships.TabIndex = 60
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label24_8)
        Me.Panel5.Controls.Add(Me.chkBegininJanuary)
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(570, 334)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(190, 84)
        Me.Panel5.TabIndex = 61
        '
        'Label24_8
        '
        Me.Label24_8.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_8.Location = New System.Drawing.Point(2, 2)
        Me.Label24_8.Name = "Label24_8"
        Me.Label24_8.Size = New System.Drawing.Size(24, 14)
        Me.Label24_8.TabIndex = 62
        Me.Label24_8.Text = "7"
        '
        'chkBegininJanuary
        '
        Me.chkBegininJanuary.Location = New System.Drawing.Point(4, 18)
        Me.chkBegininJanuary.Name = "chkBegininJanuary"
        Me.chkBegininJanuary.Size = New System.Drawing.Size(180, 18)
        Me.chkBegininJanuary.TabIndex = 63
        Me.chkBegininJanuary.Text = "Amount in box 1 includes an academic period beginning January - March"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.Label45)
        Me.Panel24.Controls.Add(Me.txtAccountNumber)
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(0, 418)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(190, 62)
        Me.Panel24.TabIndex = 64
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label45.Location = New System.Drawing.Point(2, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(184, 14)
        Me.Label45.TabIndex = 65
        Me.Label45.Text = "Service Provider/Acct. No. (see instr.)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(180, 18)
        Me.txtAccountNumber.TabIndex = 66
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label46)
        Me.Panel4.Controls.Add(Me.chkHalfTime)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(190, 418)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(190, 62)
        Me.Panel4.TabIndex = 67
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.Location = New System.Drawing.Point(2, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(24, 14)
        Me.Label46.TabIndex = 68
        Me.Label46.Text = "8"
        '
        'chkHalfTime
        '
        Me.chkHalfTime.Location = New System.Drawing.Point(4, 18)
        Me.chkHalfTime.Name = "chkHalfTime"
        Me.chkHalfTime.Size = New System.Drawing.Size(180, 18)
        Me.chkHalfTime.TabIndex = 69
        Me.chkHalfTime.Text = "Check if at least half-time student"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label5)
        Me.Panel14.Controls.Add(Me.chkGraduate)
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Location = New System.Drawing.Point(380, 418)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(190, 62)
        Me.Panel14.TabIndex = 70
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 14)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "9"
        '
        'chkGraduate
        '
        Me.chkGraduate.Location = New System.Drawing.Point(4, 18)
        Me.chkGraduate.Name = "chkGraduate"
        Me.chkGraduate.Size = New System.Drawing.Size(180, 18)
        Me.chkGraduate.TabIndex = 72
        Me.chkGraduate.Text = "Check if a graduate student"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label24_12)
        Me.Panel6.Controls.Add(Me.Label30)
        Me.Panel6.Controls.Add(Me.Label51)
        Me.Panel6.Controls.Add(Me.txtInsrefund)
        Me.Panel6.Controls.Add(Me.chkIsSsnRecipient)
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(570, 418)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(190, 62)
        Me.Panel6.TabIndex = 73
        '
        'Label24_12
        '
        Me.Label24_12.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_12.Location = New System.Drawing.Point(2, 2)
        Me.Label24_12.Name = "Label24_12"
        Me.Label24_12.Size = New System.Drawing.Size(24, 14)
        Me.Label24_12.TabIndex = 74
        Me.Label24_12.Text = "10"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label30.Location = New System.Drawing.Point(26, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(160, 14)
        Me.Label30.TabIndex = 75
        Me.Label30.Text = "Ins. contract reimb./refund"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label51.Location = New System.Drawing.Point(2, 20)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(10, 14)
        Me.Label51.TabIndex = 76
        Me.Label51.Text = "$"
        '
        'txtInsrefund
        '
        Me.txtInsrefund.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInsrefund.Location = New System.Drawing.Point(14, 18)
        Me.txtInsrefund.Name = "txtInsrefund"
        Me.txtInsrefund.Size = New System.Drawing.Size(170, 18)
        Me.txtInsrefund.TabIndex = 77
        '
        'chkIsSsnRecipient
        '
        Me.chkIsSsnRecipient.Location = New System.Drawing.Point(4, 39)
        Me.chkIsSsnRecipient.Name = "chkIsSsnRecipient"
        Me.chkIsSsnRecipient.Size = New System.Drawing.Size(180, 18)
        Me.chkIsSsnRecipient.TabIndex = 78
        Me.chkIsSsnRecipient.Text = "TIN solicitation made"
        '
        'lblEfileMsg
        '
        Me.lblEfileMsg.ForeColor = System.Drawing.Color.Red
        Me.lblEfileMsg.Location = New System.Drawing.Point(4, 482)
        Me.lblEfileMsg.Name = "lblEfileMsg"
        Me.lblEfileMsg.Size = New System.Drawing.Size(500, 14)
        Me.lblEfileMsg.TabIndex = 79
        Me.lblEfileMsg.Text = ""
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label37.Location = New System.Drawing.Point(4, 500)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(120, 14)
        Me.Label37.TabIndex = 80
        Me.Label37.Text = "Form 1098-T"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label7.Location = New System.Drawing.Point(128, 500)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 14)
        Me.Label7.TabIndex = 81
        Me.Label7.Text = "Cat. No. 25087J"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label32.Location = New System.Drawing.Point(252, 500)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(120, 14)
        Me.Label32.TabIndex = 82
        Me.Label32.Text = "www.irs.gov/Form1098T"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label43.Location = New System.Drawing.Point(376, 500)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(250, 14)
        Me.Label43.TabIndex = 83
        Me.Label43.Text = "Department of the Treasury - Internal Revenue Service"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label59.Location = New System.Drawing.Point(630, 500)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(120, 14)
        Me.Label59.TabIndex = 84
        Me.Label59.Text = "Copy A"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label10.Location = New System.Drawing.Point(4, 515)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(250, 14)
        Me.Label10.TabIndex = 85
        Me.Label10.Text = "For Internal Revenue Service Center"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label11.Location = New System.Drawing.Point(258, 515)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 14)
        Me.Label11.TabIndex = 86
        Me.Label11.Text = "File with Form 1096."
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label12.Location = New System.Drawing.Point(382, 515)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(250, 14)
        Me.Label12.TabIndex = 87
        Me.Label12.Text = "Do Not Cut or Separate Forms on This Page"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label13.Location = New System.Drawing.Point(4, 530)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(250, 14)
        Me.Label13.TabIndex = 88
        Me.Label13.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the General Instructions."
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label42.Location = New System.Drawing.Point(258, 530)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(120, 14)
        Me.Label42.TabIndex = 89
        Me.Label42.Text = "Copy B"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label41.Location = New System.Drawing.Point(382, 530)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 14)
        Me.Label41.TabIndex = 90
        Me.Label41.Text = "For Recipient"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(506, 530)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 14)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "Copy 1"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label6.Location = New System.Drawing.Point(630, 530)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 14)
        Me.Label6.TabIndex = 92
        Me.Label6.Text = "For State Tax Department"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label40.Location = New System.Drawing.Point(4, 545)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(120, 14)
        Me.Label40.TabIndex = 93
        Me.Label40.Text = "Copy 2"
        '
        'IrsForm1098Tuc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.lblEfileMsg)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label40)
        Me.Name = "IrsForm1098Tuc"
        Me.Size = New System.Drawing.Size(762, 561)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
