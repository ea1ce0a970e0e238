Partial Class IrsForm1099Buc
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtAmtWashSales = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtAmtMarketDiscount = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.chkIsShortTerm = New System.Windows.Forms.CheckBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.chkIsLongTerm = New System.Windows.Forms.CheckBox()
        Me.chkIsOrdinary = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtAmtFederalTax = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.chkIsNoncovered = New System.Windows.Forms.CheckBox()
        Me.chkIsLossNotAllowed = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.chkIsGrossProceeds = New System.Windows.Forms.CheckBox()
        Me.chkIsNetProceeds = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtAmtPriorOpenContract = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtAmtCurrentClosedContract = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtAmtAggregateProfit = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtAmtCurrentOpenContract = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtAmtBartering = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txtCUSIP = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtFORM8949CodeDescription = New System.Windows.Forms.TextBox()
        Me.cbb8949 = New System.Windows.Forms.ComboBox()
        Me.lblEfileMsg = New System.Windows.Forms.Label()
        Me.txtDateSold = New System.Windows.Forms.TextBox()
        Me.txtStateIdNo2 = New System.Windows.Forms.TextBox()
        Me.txtStateIdNo1 = New System.Windows.Forms.TextBox()
        Me.txtState2 = New System.Windows.Forms.TextBox()
        Me.txtState1 = New System.Windows.Forms.TextBox()
        Me.txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
        Me.txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.txtDateAcquired = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtAmtCost = New System.Windows.Forms.TextBox()
        Me.Label24_8 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.lblTaxCount = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPropertyDescription = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtAmtProceeds = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.chkIsFATCA = New System.Windows.Forms.CheckBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.chkIsSecondTaxIdNoted = New System.Windows.Forms.CheckBox()
        Me.chkIsQOF = New System.Windows.Forms.CheckBox()
        Me.chkIsCollectibles = New System.Windows.Forms.CheckBox()
        Me.chkIsIrsReported = New System.Windows.Forms.CheckBox()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.chkIsVoid)
        Me.Panel2.Controls.Add(Me.chkIsCorrected)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.lblFormYear)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.lblInstruction)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(760, 44)
        Me.Panel2.TabIndex = 0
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
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.Location = New System.Drawing.Point(190, 6)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 16)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "Form 1099-B"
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
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(350, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(250, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Proceeds From Broker and Barter Exchange Transactions"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label31.Location = New System.Drawing.Point(610, 6)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(140, 14)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "OMB No. 1545-0715"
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
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.txtFilerName)
        Me.Panel3.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel3.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel3.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel3.Controls.Add(Me.txtFilerPhone)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(0, 44)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(380, 124)
        Me.Panel3.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label10.Location = New System.Drawing.Point(2, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(374, 14)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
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
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.cbb8949)
        Me.Panel4.Controls.Add(Me.txtFORM8949CodeDescription)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(380, 44)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(190, 124)
        Me.Panel4.TabIndex = 15
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(2, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(184, 14)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "Applicable checkbox on Form 8949"
        '
        'cbb8949
        '
        Me.cbb8949.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbb8949.Location = New System.Drawing.Point(4, 18)
        Me.cbb8949.Name = "cbb8949"
        Me.cbb8949.Size = New System.Drawing.Size(180, 18)
        Me.cbb8949.TabIndex = 17
        '
        'txtFORM8949CodeDescription
        '
        Me.txtFORM8949CodeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFORM8949CodeDescription.Location = New System.Drawing.Point(4, 39)
        Me.txtFORM8949CodeDescription.Name = "txtFORM8949CodeDescription"
        Me.txtFORM8949CodeDescription.Size = New System.Drawing.Size(180, 18)
        Me.txtFORM8949CodeDescription.TabIndex = 18
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label29)
        Me.Panel12.Controls.Add(Me.Label32)
        Me.Panel12.Controls.Add(Me.txtPropertyDescription)
        Me.Panel12.Controls.Add(Me.lblClientId)
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(570, 44)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(190, 124)
        Me.Panel12.TabIndex = 19
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.Location = New System.Drawing.Point(2, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 14)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "1a"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label32.Location = New System.Drawing.Point(26, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 14)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "Description of property (Example: 100 sh. XYZ Co.)"
        '
        'txtPropertyDescription
        '
        Me.txtPropertyDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPropertyDescription.Location = New System.Drawing.Point(4, 18)
        Me.txtPropertyDescription.Name = "txtPropertyDescription"
        Me.txtPropertyDescription.Size = New System.Drawing.Size(180, 18)
        Me.txtPropertyDescription.TabIndex = 22
        '
        'lblClientId
        '
        Me.lblClientId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClientId.ReadOnly = True
        Me.lblClientId.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblClientId.Location = New System.Drawing.Point(4, 39)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(180, 18)
        Me.lblClientId.TabIndex = 23
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label35)
        Me.Panel14.Controls.Add(Me.txtFederalNum)
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Location = New System.Drawing.Point(0, 168)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(190, 40)
        Me.Panel14.TabIndex = 24
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label35.Location = New System.Drawing.Point(2, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(184, 14)
        Me.Label35.TabIndex = 25
        Me.Label35.Text = "PAYER'S TIN"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFederalNum.Location = New System.Drawing.Point(4, 18)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.Size = New System.Drawing.Size(180, 18)
        Me.txtFederalNum.TabIndex = 26
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label39)
        Me.Panel15.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(190, 168)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(190, 40)
        Me.Panel15.TabIndex = 27
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(2, 2)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(184, 14)
        Me.Label39.TabIndex = 28
        Me.Label39.Text = "RECIPIENT'S TIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(4, 18)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(180, 18)
        Me.txtTaxpayerNo.TabIndex = 29
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label42)
        Me.Panel13.Controls.Add(Me.Label47)
        Me.Panel13.Controls.Add(Me.txtDateAcquired)
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(380, 168)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(190, 40)
        Me.Panel13.TabIndex = 30
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(2, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 14)
        Me.Label42.TabIndex = 31
        Me.Label42.Text = "1b"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label47.Location = New System.Drawing.Point(26, 2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(160, 14)
        Me.Label47.TabIndex = 32
        Me.Label47.Text = "Date acquired"
        '
        'txtDateAcquired
        '
        Me.txtDateAcquired.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDateAcquired.Location = New System.Drawing.Point(4, 18)
        Me.txtDateAcquired.Name = "txtDateAcquired"
        Me.txtDateAcquired.Size = New System.Drawing.Size(180, 18)
        Me.txtDateAcquired.TabIndex = 33
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label49)
        Me.Panel19.Controls.Add(Me.Label7)
        Me.Panel19.Controls.Add(Me.txtDateSold)
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Location = New System.Drawing.Point(570, 168)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(190, 40)
        Me.Panel19.TabIndex = 34
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label49.Location = New System.Drawing.Point(2, 2)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(24, 14)
        Me.Label49.TabIndex = 35
        Me.Label49.Text = "1c"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label7.Location = New System.Drawing.Point(26, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 14)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Date sold or disposed"
        '
        'txtDateSold
        '
        Me.txtDateSold.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDateSold.Location = New System.Drawing.Point(4, 18)
        Me.txtDateSold.Name = "txtDateSold"
        Me.txtDateSold.Size = New System.Drawing.Size(180, 18)
        Me.txtDateSold.TabIndex = 37
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel7.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel7.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel7.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(0, 208)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(380, 104)
        Me.Panel7.TabIndex = 38
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(374, 14)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "RECIPIENT'S name (first, middle initial, last, suffix)"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(4, 18)
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientNameFirst.TabIndex = 40
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(4, 39)
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientNameMiddleInitial.TabIndex = 41
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(4, 60)
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientNameLast.TabIndex = 42
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(4, 81)
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientNameSuffix.TabIndex = 43
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label23)
        Me.Panel8.Controls.Add(Me.Label34)
        Me.Panel8.Controls.Add(Me.Label46)
        Me.Panel8.Controls.Add(Me.txtAmtProceeds)
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(380, 208)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(190, 104)
        Me.Panel8.TabIndex = 44
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(2, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 14)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "1d"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label34.Location = New System.Drawing.Point(26, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 14)
        Me.Label34.TabIndex = 46
        Me.Label34.Text = "Proceeds"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label46.Location = New System.Drawing.Point(2, 20)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(10, 14)
        Me.Label46.TabIndex = 47
        Me.Label46.Text = "$"
        '
        'txtAmtProceeds
        '
        Me.txtAmtProceeds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtProceeds.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtProceeds.Name = "txtAmtProceeds"
        Me.txtAmtProceeds.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtProceeds.TabIndex = 48
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label50)
        Me.Panel20.Controls.Add(Me.Label51)
        Me.Panel20.Controls.Add(Me.Label21)
        Me.Panel20.Controls.Add(Me.txtAmtCost)
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Location = New System.Drawing.Point(570, 208)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(190, 104)
        Me.Panel20.TabIndex = 49
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label50.Location = New System.Drawing.Point(2, 2)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(24, 14)
        Me.Label50.TabIndex = 50
        Me.Label50.Text = "1e"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label51.Location = New System.Drawing.Point(26, 2)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(160, 14)
        Me.Label51.TabIndex = 51
        Me.Label51.Text = "Cost or other basis"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label21.Location = New System.Drawing.Point(2, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(10, 14)
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "$"
        '
        'txtAmtCost
        '
        Me.txtAmtCost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtCost.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtCost.Name = "txtAmtCost"
        Me.txtAmtCost.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtCost.TabIndex = 53
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.Label25)
        Me.Panel21.Controls.Add(Me.txtCompanyName)
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Location = New System.Drawing.Point(0, 312)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(380, 40)
        Me.Panel21.TabIndex = 54
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label25.Location = New System.Drawing.Point(2, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(374, 14)
        Me.Label25.TabIndex = 55
        Me.Label25.Text = "RECIPIENT'S company name"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtCompanyName.Location = New System.Drawing.Point(4, 18)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(370, 18)
        Me.txtCompanyName.TabIndex = 56
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Label28)
        Me.Panel22.Controls.Add(Me.Label44)
        Me.Panel22.Controls.Add(Me.Label48)
        Me.Panel22.Controls.Add(Me.txtAmtMarketDiscount)
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Location = New System.Drawing.Point(380, 312)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(190, 40)
        Me.Panel22.TabIndex = 57
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(2, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 14)
        Me.Label28.TabIndex = 58
        Me.Label28.Text = "1f"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label44.Location = New System.Drawing.Point(26, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(160, 14)
        Me.Label44.TabIndex = 59
        Me.Label44.Text = "Accrued market discount"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label48.Location = New System.Drawing.Point(2, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(10, 14)
        Me.Label48.TabIndex = 60
        Me.Label48.Text = "$"
        '
        'txtAmtMarketDiscount
        '
        Me.txtAmtMarketDiscount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtMarketDiscount.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtMarketDiscount.Name = "txtAmtMarketDiscount"
        Me.txtAmtMarketDiscount.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtMarketDiscount.TabIndex = 61
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.Label52)
        Me.Panel23.Controls.Add(Me.Label53)
        Me.Panel23.Controls.Add(Me.Label54)
        Me.Panel23.Controls.Add(Me.txtAmtWashSales)
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Location = New System.Drawing.Point(570, 312)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(190, 40)
        Me.Panel23.TabIndex = 62
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label52.Location = New System.Drawing.Point(2, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(24, 14)
        Me.Label52.TabIndex = 63
        Me.Label52.Text = "1g"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label53.Location = New System.Drawing.Point(26, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(160, 14)
        Me.Label53.TabIndex = 64
        Me.Label53.Text = "Wash sale loss disallowed"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label54.Location = New System.Drawing.Point(2, 20)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(10, 14)
        Me.Label54.TabIndex = 65
        Me.Label54.Text = "$"
        '
        'txtAmtWashSales
        '
        Me.txtAmtWashSales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtWashSales.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtWashSales.Name = "txtAmtWashSales"
        Me.txtAmtWashSales.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtWashSales.TabIndex = 66
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Label55)
        Me.Panel25.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel25.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel25.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Location = New System.Drawing.Point(0, 352)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(380, 84)
        Me.Panel25.TabIndex = 67
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(374, 14)
        Me.Label55.TabIndex = 68
        Me.Label55.Text = "Street address (including apt. no.), city or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(4, 18)
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientAddressLine1.TabIndex = 69
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(4, 39)
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientAddressLine2.TabIndex = 70
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(4, 60)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(370, 18)
        Me.txtRecipientAddressCityStateZip.TabIndex = 71
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.Label57)
        Me.Panel26.Controls.Add(Me.Label58)
        Me.Panel26.Controls.Add(Me.chkIsShortTerm)
        Me.Panel26.Controls.Add(Me.chkIsLongTerm)
        Me.Panel26.Controls.Add(Me.chkIsOrdinary)
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Location = New System.Drawing.Point(380, 352)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(190, 84)
        Me.Panel26.TabIndex = 72
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label57.Location = New System.Drawing.Point(2, 2)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(24, 14)
        Me.Label57.TabIndex = 73
        Me.Label57.Text = "2"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label58.Location = New System.Drawing.Point(26, 2)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(160, 14)
        Me.Label58.TabIndex = 74
        Me.Label58.Text = "Type of gain or loss"
        '
        'chkIsShortTerm
        '
        Me.chkIsShortTerm.Location = New System.Drawing.Point(4, 18)
        Me.chkIsShortTerm.Name = "chkIsShortTerm"
        Me.chkIsShortTerm.Size = New System.Drawing.Size(180, 18)
        Me.chkIsShortTerm.TabIndex = 75
        Me.chkIsShortTerm.Text = "Short-term"
        '
        'chkIsLongTerm
        '
        Me.chkIsLongTerm.Location = New System.Drawing.Point(4, 39)
        Me.chkIsLongTerm.Name = "chkIsLongTerm"
        Me.chkIsLongTerm.Size = New System.Drawing.Size(180, 18)
        Me.chkIsLongTerm.TabIndex = 76
        Me.chkIsLongTerm.Text = "Long-term"
        '
        'chkIsOrdinary
        '
        Me.chkIsOrdinary.Location = New System.Drawing.Point(4, 60)
        Me.chkIsOrdinary.Name = "chkIsOrdinary"
        Me.chkIsOrdinary.Size = New System.Drawing.Size(180, 18)
        Me.chkIsOrdinary.TabIndex = 77
        Me.chkIsOrdinary.Text = "Ordinary"
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.Label59)
        Me.Panel24.Controls.Add(Me.Label60)
        Me.Panel24.Controls.Add(Me.chkIsCollectibles)
        Me.Panel24.Controls.Add(Me.chkIsQOF)
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(570, 352)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(190, 84)
        Me.Panel24.TabIndex = 78
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label59.Location = New System.Drawing.Point(2, 2)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 14)
        Me.Label59.TabIndex = 79
        Me.Label59.Text = "3"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label60.Location = New System.Drawing.Point(26, 2)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(160, 14)
        Me.Label60.TabIndex = 80
        Me.Label60.Text = "If checked, proceeds from:"
        '
        'chkIsCollectibles
        '
        Me.chkIsCollectibles.Location = New System.Drawing.Point(4, 18)
        Me.chkIsCollectibles.Name = "chkIsCollectibles"
        Me.chkIsCollectibles.Size = New System.Drawing.Size(180, 18)
        Me.chkIsCollectibles.TabIndex = 81
        Me.chkIsCollectibles.Text = "Collectibles"
        '
        'chkIsQOF
        '
        Me.chkIsQOF.Location = New System.Drawing.Point(4, 39)
        Me.chkIsQOF.Name = "chkIsQOF"
        Me.chkIsQOF.Size = New System.Drawing.Size(180, 18)
        Me.chkIsQOF.TabIndex = 82
        Me.chkIsQOF.Text = "QOF"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label61)
        Me.Panel5.Controls.Add(Me.txtAccountNumber)
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(0, 436)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(190, 62)
        Me.Panel5.TabIndex = 83
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label61.Location = New System.Drawing.Point(2, 2)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(184, 14)
        Me.Label61.TabIndex = 84
        Me.Label61.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(180, 18)
        Me.txtAccountNumber.TabIndex = 85
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Label62)
        Me.Panel18.Controls.Add(Me.txtCUSIP)
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(190, 436)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(190, 62)
        Me.Panel18.TabIndex = 86
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label62.Location = New System.Drawing.Point(2, 2)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(184, 14)
        Me.Label62.TabIndex = 87
        Me.Label62.Text = "CUSIP number"
        '
        'txtCUSIP
        '
        Me.txtCUSIP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCUSIP.Location = New System.Drawing.Point(4, 18)
        Me.txtCUSIP.Name = "txtCUSIP"
        Me.txtCUSIP.Size = New System.Drawing.Size(180, 18)
        Me.txtCUSIP.TabIndex = 88
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Label63)
        Me.Panel17.Controls.Add(Me.Label64)
        Me.Panel17.Controls.Add(Me.Label65)
        Me.Panel17.Controls.Add(Me.txtAmtFederalTax)
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(380, 436)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(190, 62)
        Me.Panel17.TabIndex = 89
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label63.Location = New System.Drawing.Point(2, 2)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(24, 14)
        Me.Label63.TabIndex = 90
        Me.Label63.Text = "4"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label64.Location = New System.Drawing.Point(26, 2)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(160, 14)
        Me.Label64.TabIndex = 91
        Me.Label64.Text = "Federal income tax withheld"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label65.Location = New System.Drawing.Point(2, 20)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(10, 14)
        Me.Label65.TabIndex = 92
        Me.Label65.Text = "$"
        '
        'txtAmtFederalTax
        '
        Me.txtAmtFederalTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFederalTax.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtFederalTax.Name = "txtAmtFederalTax"
        Me.txtAmtFederalTax.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtFederalTax.TabIndex = 93
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label67)
        Me.Panel6.Controls.Add(Me.chkIsNoncovered)
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(570, 436)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(190, 62)
        Me.Panel6.TabIndex = 94
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label67.Location = New System.Drawing.Point(2, 2)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(24, 14)
        Me.Label67.TabIndex = 95
        Me.Label67.Text = "5"
        '
        'chkIsNoncovered
        '
        Me.chkIsNoncovered.Location = New System.Drawing.Point(4, 18)
        Me.chkIsNoncovered.Name = "chkIsNoncovered"
        Me.chkIsNoncovered.Size = New System.Drawing.Size(180, 18)
        Me.chkIsNoncovered.TabIndex = 96
        Me.chkIsNoncovered.Text = "Noncovered security"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.chkIsFATCA)
        Me.Panel16.Controls.Add(Me.chkIsSecondTaxIdNoted)
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Location = New System.Drawing.Point(0, 498)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(190, 62)
        Me.Panel16.TabIndex = 97
        '
        'chkIsFATCA
        '
        Me.chkIsFATCA.Location = New System.Drawing.Point(4, 18)
        Me.chkIsFATCA.Name = "chkIsFATCA"
        Me.chkIsFATCA.Size = New System.Drawing.Size(180, 18)
        Me.chkIsFATCA.TabIndex = 98
        Me.chkIsFATCA.Text = "FATCA filing requirement"
        '
        'chkIsSecondTaxIdNoted
        '
        Me.chkIsSecondTaxIdNoted.Location = New System.Drawing.Point(4, 39)
        Me.chkIsSecondTaxIdNoted.Name = "chkIsSecondTaxIdNoted"
        Me.chkIsSecondTaxIdNoted.Size = New System.Drawing.Size(180, 18)
        Me.chkIsSecondTaxIdNoted.TabIndex = 99
        Me.chkIsSecondTaxIdNoted.Text = "2nd TIN not."
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label68)
        Me.Panel10.Controls.Add(Me.Label69)
        Me.Panel10.Controls.Add(Me.chkIsGrossProceeds)
        Me.Panel10.Controls.Add(Me.chkIsNetProceeds)
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(190, 498)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(190, 62)
        Me.Panel10.TabIndex = 100
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label68.Location = New System.Drawing.Point(2, 2)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(24, 14)
        Me.Label68.TabIndex = 101
        Me.Label68.Text = "6"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label69.Location = New System.Drawing.Point(26, 2)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(160, 14)
        Me.Label69.TabIndex = 102
        Me.Label69.Text = "Reported to IRS:"
        '
        'chkIsGrossProceeds
        '
        Me.chkIsGrossProceeds.Location = New System.Drawing.Point(4, 18)
        Me.chkIsGrossProceeds.Name = "chkIsGrossProceeds"
        Me.chkIsGrossProceeds.Size = New System.Drawing.Size(180, 18)
        Me.chkIsGrossProceeds.TabIndex = 103
        Me.chkIsGrossProceeds.Text = "Gross proceeds"
        '
        'chkIsNetProceeds
        '
        Me.chkIsNetProceeds.Location = New System.Drawing.Point(4, 39)
        Me.chkIsNetProceeds.Name = "chkIsNetProceeds"
        Me.chkIsNetProceeds.Size = New System.Drawing.Size(180, 18)
        Me.chkIsNetProceeds.TabIndex = 104
        Me.chkIsNetProceeds.Text = "Net proceeds"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label70)
        Me.Panel9.Controls.Add(Me.chkIsLossNotAllowed)
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(380, 498)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(190, 62)
        Me.Panel9.TabIndex = 105
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label70.Location = New System.Drawing.Point(2, 2)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(24, 14)
        Me.Label70.TabIndex = 106
        Me.Label70.Text = "7"
        '
        'chkIsLossNotAllowed
        '
        Me.chkIsLossNotAllowed.Location = New System.Drawing.Point(4, 18)
        Me.chkIsLossNotAllowed.Name = "chkIsLossNotAllowed"
        Me.chkIsLossNotAllowed.Size = New System.Drawing.Size(180, 18)
        Me.chkIsLossNotAllowed.TabIndex = 107
        Me.chkIsLossNotAllowed.Text = "Loss not allowed based on amount in 1d"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.chkIsIrsReported)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(570, 498)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(190, 62)
        Me.Panel1.TabIndex = 108
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label72.Location = New System.Drawing.Point(2, 2)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(24, 14)
        Me.Label72.TabIndex = 109
        Me.Label72.Text = "12"
        '
        'chkIsIrsReported
        '
        Me.chkIsIrsReported.Location = New System.Drawing.Point(4, 18)
        Me.chkIsIrsReported.Name = "chkIsIrsReported"
        Me.chkIsIrsReported.Size = New System.Drawing.Size(180, 18)
        Me.chkIsIrsReported.TabIndex = 110
        Me.chkIsIrsReported.Text = "Basis reported to IRS"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label73)
        Me.Panel11.Controls.Add(Me.Label75)
        Me.Panel11.Controls.Add(Me.Label76)
        Me.Panel11.Controls.Add(Me.txtAmtCurrentClosedContract)
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(0, 560)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(190, 40)
        Me.Panel11.TabIndex = 111
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label73.Location = New System.Drawing.Point(2, 2)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(24, 14)
        Me.Label73.TabIndex = 112
        Me.Label73.Text = "8"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label75.Location = New System.Drawing.Point(26, 2)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(160, 14)
        Me.Label75.TabIndex = 113
        Me.Label75.Text = "Profit or (loss) realized in 2019 on closed contracts"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label76.Location = New System.Drawing.Point(2, 20)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(10, 14)
        Me.Label76.TabIndex = 114
        Me.Label76.Text = "$"
        '
        'txtAmtCurrentClosedContract
        '
        Me.txtAmtCurrentClosedContract.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtCurrentClosedContract.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtCurrentClosedContract.Name = "txtAmtCurrentClosedContract"
        Me.txtAmtCurrentClosedContract.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtCurrentClosedContract.TabIndex = 115
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Label74)
        Me.Panel28.Controls.Add(Me.Label77)
        Me.Panel28.Controls.Add(Me.Label78)
        Me.Panel28.Controls.Add(Me.txtAmtPriorOpenContract)
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Location = New System.Drawing.Point(190, 560)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(190, 40)
        Me.Panel28.TabIndex = 116
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label74.Location = New System.Drawing.Point(2, 2)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(24, 14)
        Me.Label74.TabIndex = 117
        Me.Label74.Text = "9"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label77.Location = New System.Drawing.Point(26, 2)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(160, 14)
        Me.Label77.TabIndex = 118
        Me.Label77.Text = "Unrealized profit or (loss) on open contracts-12/31/2018"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label78.Location = New System.Drawing.Point(2, 20)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(10, 14)
        Me.Label78.TabIndex = 119
        Me.Label78.Text = "$"
        '
        'txtAmtPriorOpenContract
        '
        Me.txtAmtPriorOpenContract.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtPriorOpenContract.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtPriorOpenContract.Name = "txtAmtPriorOpenContract"
        Me.txtAmtPriorOpenContract.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtPriorOpenContract.TabIndex = 120
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.Label79)
        Me.Panel29.Controls.Add(Me.Label81)
        Me.Panel29.Controls.Add(Me.Label80)
        Me.Panel29.Controls.Add(Me.txtAmtCurrentOpenContract)
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Location = New System.Drawing.Point(380, 560)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(190, 40)
        Me.Panel29.TabIndex = 121
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label79.Location = New System.Drawing.Point(2, 2)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(24, 14)
        Me.Label79.TabIndex = 122
        Me.Label79.Text = "10"
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label81.Location = New System.Drawing.Point(26, 2)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(160, 14)
        Me.Label81.TabIndex = 123
        Me.Label81.Text = "Unrealized profit or (loss) on open contracts-12/31/2019"
        '
        'Label80
        '
        Me.Label80.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label80.Location = New System.Drawing.Point(2, 20)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(10, 14)
        Me.Label80.TabIndex = 124
        Me.Label80.Text = "$"
        '
        'txtAmtCurrentOpenContract
        '
        Me.txtAmtCurrentOpenContract.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtCurrentOpenContract.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtCurrentOpenContract.Name = "txtAmtCurrentOpenContract"
        Me.txtAmtCurrentOpenContract.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtCurrentOpenContract.TabIndex = 125
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.Label12)
        Me.Panel30.Controls.Add(Me.Label14)
        Me.Panel30.Controls.Add(Me.Label71)
        Me.Panel30.Controls.Add(Me.txtAmtAggregateProfit)
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Location = New System.Drawing.Point(570, 560)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(190, 40)
        Me.Panel30.TabIndex = 126
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(2, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 14)
        Me.Label12.TabIndex = 127
        Me.Label12.Text = "11"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label14.Location = New System.Drawing.Point(26, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 14)
        Me.Label14.TabIndex = 128
        Me.Label14.Text = "Aggregate profit or (loss) on contracts"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label71.Location = New System.Drawing.Point(2, 20)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(10, 14)
        Me.Label71.TabIndex = 129
        Me.Label71.Text = "$"
        '
        'txtAmtAggregateProfit
        '
        Me.txtAmtAggregateProfit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtAggregateProfit.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtAggregateProfit.Name = "txtAmtAggregateProfit"
        Me.txtAmtAggregateProfit.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtAggregateProfit.TabIndex = 130
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.Label66)
        Me.Panel31.Controls.Add(Me.Label40)
        Me.Panel31.Controls.Add(Me.Label82)
        Me.Panel31.Controls.Add(Me.txtAmtBartering)
        Me.Panel31.Controls.Add(Me.TextBox2)
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Location = New System.Drawing.Point(0, 600)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(190, 62)
        Me.Panel31.TabIndex = 131
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label66.Location = New System.Drawing.Point(2, 2)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(24, 14)
        Me.Label66.TabIndex = 132
        Me.Label66.Text = "13"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label40.Location = New System.Drawing.Point(26, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(160, 14)
        Me.Label40.TabIndex = 133
        Me.Label40.Text = "Bartering"
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label82.Location = New System.Drawing.Point(2, 20)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(10, 14)
        Me.Label82.TabIndex = 134
        Me.Label82.Text = "$"
        '
        'txtAmtBartering
        '
        Me.txtAmtBartering.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtBartering.Location = New System.Drawing.Point(14, 18)
        Me.txtAmtBartering.Name = "txtAmtBartering"
        Me.txtAmtBartering.Size = New System.Drawing.Size(170, 18)
        Me.txtAmtBartering.TabIndex = 135
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextBox2.Location = New System.Drawing.Point(4, 39)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(180, 18)
        Me.TextBox2.TabIndex = 136
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.Label83)
        Me.Panel32.Controls.Add(Me.Label43)
        Me.Panel32.Controls.Add(Me.txtState1)
        Me.Panel32.Controls.Add(Me.txtState2)
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Location = New System.Drawing.Point(190, 600)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(190, 62)
        Me.Panel32.TabIndex = 137
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label83.Location = New System.Drawing.Point(2, 2)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(24, 14)
        Me.Label83.TabIndex = 138
        Me.Label83.Text = "14"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label43.Location = New System.Drawing.Point(26, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(160, 14)
        Me.Label43.TabIndex = 139
        Me.Label43.Text = "State name"
        '
        'txtState1
        '
        Me.txtState1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState1.Location = New System.Drawing.Point(4, 18)
        Me.txtState1.Name = "txtState1"
        Me.txtState1.Size = New System.Drawing.Size(180, 18)
        Me.txtState1.TabIndex = 140
        '
        'txtState2
        '
        Me.txtState2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState2.Location = New System.Drawing.Point(4, 39)
        Me.txtState2.Name = "txtState2"
        Me.txtState2.Size = New System.Drawing.Size(180, 18)
        Me.txtState2.TabIndex = 141
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.Label38)
        Me.Panel33.Controls.Add(Me.Label22)
        Me.Panel33.Controls.Add(Me.txtStateIdNo1)
        Me.Panel33.Controls.Add(Me.txtStateIdNo2)
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Location = New System.Drawing.Point(380, 600)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(190, 62)
        Me.Panel33.TabIndex = 142
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.Location = New System.Drawing.Point(2, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(24, 14)
        Me.Label38.TabIndex = 143
        Me.Label38.Text = "15"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label22.Location = New System.Drawing.Point(26, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(160, 14)
        Me.Label22.TabIndex = 144
        Me.Label22.Text = "State identification no."
        '
        'txtStateIdNo1
        '
        Me.txtStateIdNo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIdNo1.Location = New System.Drawing.Point(4, 18)
        Me.txtStateIdNo1.Name = "txtStateIdNo1"
        Me.txtStateIdNo1.Size = New System.Drawing.Size(180, 18)
        Me.txtStateIdNo1.TabIndex = 145
        '
        'txtStateIdNo2
        '
        Me.txtStateIdNo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIdNo2.Location = New System.Drawing.Point(4, 39)
        Me.txtStateIdNo2.Name = "txtStateIdNo2"
        Me.txtStateIdNo2.Size = New System.Drawing.Size(180, 18)
        Me.txtStateIdNo2.TabIndex = 146
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Label1)
        Me.Panel27.Controls.Add(Me.Label24)
        Me.Panel27.Controls.Add(Me.Label18)
        Me.Panel27.Controls.Add(Me.txtStateTaxWithheld1)
        Me.Panel27.Controls.Add(Me.Label24_8)
        Me.Panel27.Controls.Add(Me.txtStateTaxWithheld2)
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Location = New System.Drawing.Point(570, 600)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(190, 62)
        Me.Panel27.TabIndex = 147
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(2, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 14)
        Me.Label1.TabIndex = 148
        Me.Label1.Text = "16"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24.Location = New System.Drawing.Point(26, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(160, 14)
        Me.Label24.TabIndex = 149
        Me.Label24.Text = "State tax withheld"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label18.Location = New System.Drawing.Point(2, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 14)
        Me.Label18.TabIndex = 150
        Me.Label18.Text = "$"
        '
        'txtStateTaxWithheld1
        '
        Me.txtStateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld1.Location = New System.Drawing.Point(14, 18)
        Me.txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        Me.txtStateTaxWithheld1.Size = New System.Drawing.Size(170, 18)
        Me.txtStateTaxWithheld1.TabIndex = 151
        '
        'Label24_8
        '
        Me.Label24_8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_8.Location = New System.Drawing.Point(2, 41)
        Me.Label24_8.Name = "Label24_8"
        Me.Label24_8.Size = New System.Drawing.Size(10, 14)
        Me.Label24_8.TabIndex = 152
        Me.Label24_8.Text = "$"
        '
        'txtStateTaxWithheld2
        '
        Me.txtStateTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld2.Location = New System.Drawing.Point(14, 39)
        Me.txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        Me.txtStateTaxWithheld2.Size = New System.Drawing.Size(170, 18)
        Me.txtStateTaxWithheld2.TabIndex = 153
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Visible = False
        Me.DateTimePicker1.Location = New System.Drawing.Point(0, 662)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(130, 20)
        Me.DateTimePicker1.TabIndex = 154
        '
        'lblEfileMsg
        '
        Me.lblEfileMsg.ForeColor = System.Drawing.Color.Red
        Me.lblEfileMsg.Location = New System.Drawing.Point(4, 664)
        Me.lblEfileMsg.Name = "lblEfileMsg"
        Me.lblEfileMsg.Size = New System.Drawing.Size(500, 14)
        Me.lblEfileMsg.TabIndex = 155
        Me.lblEfileMsg.Text = ""
        '
        'lblTaxCount
        '
        Me.lblTaxCount.Location = New System.Drawing.Point(510, 664)
        Me.lblTaxCount.Name = "lblTaxCount"
        Me.lblTaxCount.Size = New System.Drawing.Size(246, 14)
        Me.lblTaxCount.TabIndex = 156
        Me.lblTaxCount.Text = ""
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label27.Location = New System.Drawing.Point(4, 682)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 14)
        Me.Label27.TabIndex = 157
        Me.Label27.Text = "Form 1099-B"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label11.Location = New System.Drawing.Point(128, 682)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 14)
        Me.Label11.TabIndex = 158
        Me.Label11.Text = "Cat. No. 14411V"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label41.Location = New System.Drawing.Point(252, 682)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 14)
        Me.Label41.TabIndex = 159
        Me.Label41.Text = "www.irs.gov/Form1099B"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label56.Location = New System.Drawing.Point(376, 682)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(250, 14)
        Me.Label56.TabIndex = 160
        Me.Label56.Text = "Department of the Treasury - Internal Revenue Service"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label45.Location = New System.Drawing.Point(630, 682)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(120, 14)
        Me.Label45.TabIndex = 161
        Me.Label45.Text = "Copy A"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label33.Location = New System.Drawing.Point(4, 697)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(250, 14)
        Me.Label33.TabIndex = 162
        Me.Label33.Text = "For Internal Revenue Service Center"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label26.Location = New System.Drawing.Point(258, 697)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 14)
        Me.Label26.TabIndex = 163
        Me.Label26.Text = "File with Form 1096."
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label9.Location = New System.Drawing.Point(382, 697)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(250, 14)
        Me.Label9.TabIndex = 164
        Me.Label9.Text = "Do Not Cut or Separate Forms on This Page"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label30.Location = New System.Drawing.Point(4, 712)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(250, 14)
        Me.Label30.TabIndex = 165
        Me.Label30.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the General Instructions."
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label17.Location = New System.Drawing.Point(258, 712)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 14)
        Me.Label17.TabIndex = 166
        Me.Label17.Text = "Copy B"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(382, 712)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 14)
        Me.Label2.TabIndex = 167
        Me.Label2.Text = "For Recipient"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(506, 712)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 14)
        Me.Label3.TabIndex = 168
        Me.Label3.Text = "Copy 1"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(630, 712)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 14)
        Me.Label4.TabIndex = 169
        Me.Label4.Text = "For State Tax Department"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label8.Location = New System.Drawing.Point(4, 727)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 14)
        Me.Label8.TabIndex = 170
        Me.Label8.Text = "Copy 2"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label15.Location = New System.Drawing.Point(128, 727)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(250, 14)
        Me.Label15.TabIndex = 171
        Me.Label15.Text = "To be filed with recipient's state income tax return, when required."
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label36.Location = New System.Drawing.Point(382, 727)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(120, 14)
        Me.Label36.TabIndex = 172
        Me.Label36.Text = "Copy C"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label19.Location = New System.Drawing.Point(506, 727)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 14)
        Me.Label19.TabIndex = 173
        Me.Label19.Text = "For Payer"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label16.Location = New System.Drawing.Point(4, 742)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(250, 14)
        Me.Label16.TabIndex = 174
        Me.Label16.Text = "This is important tax information and is being furnished to the IRS."
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label13.Location = New System.Drawing.Point(258, 742)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 14)
        Me.Label13.TabIndex = 175
        Me.Label13.Text = "(keep for your records)"
        '
        'IrsForm1099Buc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lblEfileMsg)
        Me.Controls.Add(Me.lblTaxCount)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Name = "IrsForm1099Buc"
        Me.Size = New System.Drawing.Size(762, 758)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
