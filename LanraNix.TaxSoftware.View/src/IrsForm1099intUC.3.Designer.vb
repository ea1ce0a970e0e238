Partial Class IrsForm1099IntUc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.chkIsFatcaFilingRequirement = New System.Windows.Forms.CheckBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.chkIsSecondTaxIdNotice = New System.Windows.Forms.CheckBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtState1 = New System.Windows.Forms.TextBox()
        Me.txtStateIDNo1 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.txtState2 = New System.Windows.Forms.TextBox()
        Me.txtStateIDNo2 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPayerRTN = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtInterestIncome = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtEarlyWithdrawal = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtUSSavingsAndTreas = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtFederalIncome = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtInvestment = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtForeignTax = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtForeignOrUSpossession = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtTaxExempt = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtSpecifiedPrivate = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtMarketDiscount = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtBondPremium = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtBondPremiumOnTreasury = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtBondPremiumOnTaxExempt = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtTaxExemptAndCUSIPNo = New System.Windows.Forms.TextBox()
        Me.lblEfileMsg = New System.Windows.Forms.Label()
        Me.lblTaxCount = New System.Windows.Forms.Label()
        Me.Label24_17 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Panel24.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.chkIsVoid)
        Me.Panel24.Controls.Add(Me.chkIsCorrected)
        Me.Panel24.Controls.Add(Me.Label22)
        Me.Panel24.Controls.Add(Me.lblFormYear)
        Me.Panel24.Controls.Add(Me.Label1)
        Me.Panel24.Controls.Add(Me.Label15)
        Me.Panel24.Controls.Add(Me.lblInstruction)
        Me.Panel24.Controls.Add(Me.Label2)
        Me.Panel24.Location = New System.Drawing.Point(0, 0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(760, 48)
        Me.Panel24.TabIndex = 0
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
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(190, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 16)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "Form 1099-INT"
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
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(350, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Interest Income"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label15.Location = New System.Drawing.Point(520, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(130, 16)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "OMB No. 1545-0112"
        '
        'lblInstruction
        '
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(660, 6)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(95, 16)
        Me.lblInstruction.TabIndex = 7
        Me.lblInstruction.Text = "Instructions"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(6, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(600, 14)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Click the payer's or the recipient's boxes to edit them."
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtFilerName)
        Me.Panel1.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel1.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel1.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel1.Controls.Add(Me.txtFilerPhone)
        Me.Panel1.Location = New System.Drawing.Point(0, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(380, 112)
        Me.Panel1.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label6.Location = New System.Drawing.Point(2, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(374, 14)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
        '
        'txtFilerName
        '
        Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerName.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Location = New System.Drawing.Point(4, 18)
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerName.TabIndex = 11
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(4, 36)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerAddressLine1.TabIndex = 12
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(4, 54)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerAddressLine2.TabIndex = 13
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(4, 72)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerAddressCityStateZip.TabIndex = 14
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerPhone.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.Location = New System.Drawing.Point(4, 90)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerPhone.TabIndex = 15
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label26)
        Me.Panel9.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel9.Location = New System.Drawing.Point(0, 160)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(190, 40)
        Me.Panel9.TabIndex = 16
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label26.Location = New System.Drawing.Point(2, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(186, 14)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "PAYER'S TIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxpayerNo.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(4, 18)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(182, 16)
        Me.txtTaxpayerNo.TabIndex = 18
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label38)
        Me.Panel10.Controls.Add(Me.txtFederalNum)
        Me.Panel10.Location = New System.Drawing.Point(190, 160)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(190, 40)
        Me.Panel10.TabIndex = 19
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label38.Location = New System.Drawing.Point(2, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(186, 14)
        Me.Label38.TabIndex = 20
        Me.Label38.Text = "RECIPIENT'S TIN"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFederalNum.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Location = New System.Drawing.Point(4, 18)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.Size = New System.Drawing.Size(182, 16)
        Me.txtFederalNum.TabIndex = 21
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label43)
        Me.Panel14.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel14.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel14.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel14.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel14.Location = New System.Drawing.Point(0, 200)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(380, 40)
        Me.Panel14.TabIndex = 22
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label43.Location = New System.Drawing.Point(2, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(374, 14)
        Me.Label43.TabIndex = 23
        Me.Label43.Text = "RECIPIENT'S name (first, middle initial, last, suffix)"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameFirst.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(4, 18)
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(130, 16)
        Me.txtRecipientNameFirst.TabIndex = 24
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameMiddleInitial.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(137, 18)
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(30, 16)
        Me.txtRecipientNameMiddleInitial.TabIndex = 25
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameLast.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(170, 18)
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(150, 16)
        Me.txtRecipientNameLast.TabIndex = 26
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameSuffix.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(323, 18)
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(51, 16)
        Me.txtRecipientNameSuffix.TabIndex = 27
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label32)
        Me.Panel3.Controls.Add(Me.txtCompanyName)
        Me.Panel3.Location = New System.Drawing.Point(0, 240)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(380, 40)
        Me.Panel3.TabIndex = 28
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(374, 14)
        Me.Label32.TabIndex = 29
        Me.Label32.Text = "RECIPIENT'S company name"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCompanyName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Location = New System.Drawing.Point(4, 18)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(370, 16)
        Me.txtCompanyName.TabIndex = 30
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label33)
        Me.Panel16.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel16.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel16.Controls.Add(Me.Label36)
        Me.Panel16.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel16.Location = New System.Drawing.Point(0, 280)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(380, 92)
        Me.Panel16.TabIndex = 31
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label33.Location = New System.Drawing.Point(2, 2)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(374, 14)
        Me.Label33.TabIndex = 32
        Me.Label33.Text = "Street address (including apt. no.)"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(4, 18)
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(370, 16)
        Me.txtRecipientAddressLine1.TabIndex = 33
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(4, 36)
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(370, 16)
        Me.txtRecipientAddressLine2.TabIndex = 34
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label36.Location = New System.Drawing.Point(2, 55)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(374, 14)
        Me.Label36.TabIndex = 35
        Me.Label36.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(4, 71)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(370, 16)
        Me.txtRecipientAddressCityStateZip.TabIndex = 36
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.chkIsFatcaFilingRequirement)
        Me.Panel27.Controls.Add(Me.Label70)
        Me.Panel27.Location = New System.Drawing.Point(0, 372)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(190, 30)
        Me.Panel27.TabIndex = 37
        '
        'chkIsFatcaFilingRequirement
        '
        Me.chkIsFatcaFilingRequirement.Location = New System.Drawing.Point(4, 6)
        Me.chkIsFatcaFilingRequirement.Name = "chkIsFatcaFilingRequirement"
        Me.chkIsFatcaFilingRequirement.Size = New System.Drawing.Size(18, 18)
        Me.chkIsFatcaFilingRequirement.TabIndex = 38
        Me.chkIsFatcaFilingRequirement.Text = ""
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label70.Location = New System.Drawing.Point(24, 8)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(162, 14)
        Me.Label70.TabIndex = 39
        Me.Label70.Text = "FATCA filing requirement"
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.chkIsSecondTaxIdNotice)
        Me.Panel26.Controls.Add(Me.Label71)
        Me.Panel26.Location = New System.Drawing.Point(190, 372)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(190, 30)
        Me.Panel26.TabIndex = 40
        '
        'chkIsSecondTaxIdNotice
        '
        Me.chkIsSecondTaxIdNotice.Location = New System.Drawing.Point(4, 6)
        Me.chkIsSecondTaxIdNotice.Name = "chkIsSecondTaxIdNotice"
        Me.chkIsSecondTaxIdNotice.Size = New System.Drawing.Size(18, 18)
        Me.chkIsSecondTaxIdNotice.TabIndex = 41
        Me.chkIsSecondTaxIdNotice.Text = ""
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label71.Location = New System.Drawing.Point(24, 8)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(162, 14)
        Me.Label71.TabIndex = 42
        Me.Label71.Text = "2nd TIN not."
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label29)
        Me.Panel28.Controls.Add(Me.txtAccountNumber)
        Me.Panel28.Location = New System.Drawing.Point(0, 402)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(380, 40)
        Me.Panel28.TabIndex = 43
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label29.Location = New System.Drawing.Point(2, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(374, 14)
        Me.Label29.TabIndex = 44
        Me.Label29.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAccountNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(370, 16)
        Me.txtAccountNumber.TabIndex = 45
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label37)
        Me.Panel15.Controls.Add(Me.Label41)
        Me.Panel15.Controls.Add(Me.Label45)
        Me.Panel15.Controls.Add(Me.txtState1)
        Me.Panel15.Controls.Add(Me.txtStateIDNo1)
        Me.Panel15.Controls.Add(Me.Label63)
        Me.Panel15.Controls.Add(Me.txtStateTaxWithheld1)
        Me.Panel15.Controls.Add(Me.txtState2)
        Me.Panel15.Controls.Add(Me.txtStateIDNo2)
        Me.Panel15.Controls.Add(Me.Label66)
        Me.Panel15.Controls.Add(Me.txtStateTaxWithheld2)
        Me.Panel15.Location = New System.Drawing.Point(0, 442)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(760, 64)
        Me.Panel15.TabIndex = 46
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label37.Location = New System.Drawing.Point(2, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 14)
        Me.Label37.TabIndex = 47
        Me.Label37.Text = "15 State"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label41.Location = New System.Drawing.Point(90, 2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(200, 14)
        Me.Label41.TabIndex = 48
        Me.Label41.Text = "16 State identification no."
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label45.Location = New System.Drawing.Point(300, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(200, 14)
        Me.Label45.TabIndex = 49
        Me.Label45.Text = "17 State tax withheld"
        '
        'txtState1
        '
        Me.txtState1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtState1.Location = New System.Drawing.Point(4, 18)
        Me.txtState1.Name = "txtState1"
        Me.txtState1.Size = New System.Drawing.Size(80, 18)
        Me.txtState1.TabIndex = 50
        '
        'txtStateIDNo1
        '
        Me.txtStateIDNo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIDNo1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateIDNo1.Location = New System.Drawing.Point(90, 18)
        Me.txtStateIDNo1.Name = "txtStateIDNo1"
        Me.txtStateIDNo1.Size = New System.Drawing.Size(200, 18)
        Me.txtStateIDNo1.TabIndex = 51
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label63.Location = New System.Drawing.Point(300, 20)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(12, 14)
        Me.Label63.TabIndex = 52
        Me.Label63.Text = "$"
        '
        'txtStateTaxWithheld1
        '
        Me.txtStateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateTaxWithheld1.Location = New System.Drawing.Point(314, 18)
        Me.txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        Me.txtStateTaxWithheld1.Size = New System.Drawing.Size(180, 18)
        Me.txtStateTaxWithheld1.TabIndex = 53
        '
        'txtState2
        '
        Me.txtState2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtState2.Location = New System.Drawing.Point(4, 40)
        Me.txtState2.Name = "txtState2"
        Me.txtState2.Size = New System.Drawing.Size(80, 18)
        Me.txtState2.TabIndex = 54
        '
        'txtStateIDNo2
        '
        Me.txtStateIDNo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIDNo2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateIDNo2.Location = New System.Drawing.Point(90, 40)
        Me.txtStateIDNo2.Name = "txtStateIDNo2"
        Me.txtStateIDNo2.Size = New System.Drawing.Size(200, 18)
        Me.txtStateIDNo2.TabIndex = 55
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label66.Location = New System.Drawing.Point(300, 42)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(12, 14)
        Me.Label66.TabIndex = 56
        Me.Label66.Text = "$"
        '
        'txtStateTaxWithheld2
        '
        Me.txtStateTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateTaxWithheld2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateTaxWithheld2.Location = New System.Drawing.Point(314, 40)
        Me.txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        Me.txtStateTaxWithheld2.Size = New System.Drawing.Size(180, 18)
        Me.txtStateTaxWithheld2.TabIndex = 57
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.txtPayerRTN)
        Me.Panel4.Location = New System.Drawing.Point(380, 48)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(190, 44)
        Me.Panel4.TabIndex = 58
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label9.Location = New System.Drawing.Point(2, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(186, 14)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "Payer's RTN (optional)"
        '
        'txtPayerRTN
        '
        Me.txtPayerRTN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPayerRTN.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPayerRTN.Location = New System.Drawing.Point(4, 20)
        Me.txtPayerRTN.Name = "txtPayerRTN"
        Me.txtPayerRTN.Size = New System.Drawing.Size(180, 18)
        Me.txtPayerRTN.TabIndex = 60
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Location = New System.Drawing.Point(570, 48)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(190, 44)
        Me.Panel6.TabIndex = 61
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(2, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(186, 14)
        Me.Label8.TabIndex = 62
        Me.Label8.Text = "Copy A"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label16.Location = New System.Drawing.Point(2, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(186, 14)
        Me.Label16.TabIndex = 63
        Me.Label16.Text = "For Internal Revenue Service Center"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label19.Location = New System.Drawing.Point(2, 30)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(186, 12)
        Me.Label19.TabIndex = 64
        Me.Label19.Text = "File with Form 1096."
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label12)
        Me.Panel11.Controls.Add(Me.Label11)
        Me.Panel11.Controls.Add(Me.Label10)
        Me.Panel11.Controls.Add(Me.txtInterestIncome)
        Me.Panel11.Location = New System.Drawing.Point(380, 92)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(190, 44)
        Me.Panel11.TabIndex = 65
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label12.Location = New System.Drawing.Point(2, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(18, 14)
        Me.Label12.TabIndex = 66
        Me.Label12.Text = "1"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label11.Location = New System.Drawing.Point(20, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(166, 14)
        Me.Label11.TabIndex = 67
        Me.Label11.Text = "Interest income"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label10.Location = New System.Drawing.Point(2, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(12, 14)
        Me.Label10.TabIndex = 68
        Me.Label10.Text = "$"
        '
        'txtInterestIncome
        '
        Me.txtInterestIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInterestIncome.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtInterestIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtInterestIncome.Location = New System.Drawing.Point(16, 20)
        Me.txtInterestIncome.Name = "txtInterestIncome"
        Me.txtInterestIncome.Size = New System.Drawing.Size(168, 18)
        Me.txtInterestIncome.TabIndex = 69
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Location = New System.Drawing.Point(570, 92)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(190, 44)
        Me.Panel5.TabIndex = 70
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(2, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(186, 20)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(2, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(186, 20)
        Me.Label4.TabIndex = 72
        Me.Label4.Text = "current General Instructions for Certain Information Returns."
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label30)
        Me.Panel17.Controls.Add(Me.Label17)
        Me.Panel17.Controls.Add(Me.txtEarlyWithdrawal)
        Me.Panel17.Location = New System.Drawing.Point(380, 136)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(190, 44)
        Me.Panel17.TabIndex = 73
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label30.Location = New System.Drawing.Point(2, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(186, 14)
        Me.Label30.TabIndex = 74
        Me.Label30.Text = "2 Early withdrawal penalty"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label17.Location = New System.Drawing.Point(2, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(12, 14)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "$"
        '
        'txtEarlyWithdrawal
        '
        Me.txtEarlyWithdrawal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEarlyWithdrawal.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtEarlyWithdrawal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtEarlyWithdrawal.Location = New System.Drawing.Point(16, 20)
        Me.txtEarlyWithdrawal.Name = "txtEarlyWithdrawal"
        Me.txtEarlyWithdrawal.Size = New System.Drawing.Size(168, 18)
        Me.txtEarlyWithdrawal.TabIndex = 76
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.txtUSSavingsAndTreas)
        Me.Panel2.Location = New System.Drawing.Point(570, 136)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(190, 44)
        Me.Panel2.TabIndex = 77
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label13.Location = New System.Drawing.Point(2, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 14)
        Me.Label13.TabIndex = 78
        Me.Label13.Text = "3"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label14.Location = New System.Drawing.Point(20, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(166, 14)
        Me.Label14.TabIndex = 79
        Me.Label14.Text = "Interest on U.S. Savings Bonds and Treas. obligations"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label27.Location = New System.Drawing.Point(2, 22)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(12, 14)
        Me.Label27.TabIndex = 80
        Me.Label27.Text = "$"
        '
        'txtUSSavingsAndTreas
        '
        Me.txtUSSavingsAndTreas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUSSavingsAndTreas.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtUSSavingsAndTreas.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtUSSavingsAndTreas.Location = New System.Drawing.Point(16, 20)
        Me.txtUSSavingsAndTreas.Name = "txtUSSavingsAndTreas"
        Me.txtUSSavingsAndTreas.Size = New System.Drawing.Size(168, 18)
        Me.txtUSSavingsAndTreas.TabIndex = 81
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label20)
        Me.Panel12.Controls.Add(Me.Label57)
        Me.Panel12.Controls.Add(Me.Label28)
        Me.Panel12.Controls.Add(Me.txtFederalIncome)
        Me.Panel12.Location = New System.Drawing.Point(380, 180)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(190, 44)
        Me.Panel12.TabIndex = 82
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(2, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(18, 14)
        Me.Label20.TabIndex = 83
        Me.Label20.Text = "4"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label57.Location = New System.Drawing.Point(20, 2)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(166, 14)
        Me.Label57.TabIndex = 84
        Me.Label57.Text = "Federal income tax withheld"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label28.Location = New System.Drawing.Point(2, 22)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(12, 14)
        Me.Label28.TabIndex = 85
        Me.Label28.Text = "$"
        '
        'txtFederalIncome
        '
        Me.txtFederalIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFederalIncome.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFederalIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFederalIncome.Location = New System.Drawing.Point(16, 20)
        Me.txtFederalIncome.Name = "txtFederalIncome"
        Me.txtFederalIncome.Size = New System.Drawing.Size(168, 18)
        Me.txtFederalIncome.TabIndex = 86
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label18)
        Me.Panel13.Controls.Add(Me.Label24)
        Me.Panel13.Controls.Add(Me.Label42)
        Me.Panel13.Controls.Add(Me.txtInvestment)
        Me.Panel13.Location = New System.Drawing.Point(570, 180)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(190, 44)
        Me.Panel13.TabIndex = 87
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label18.Location = New System.Drawing.Point(2, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(18, 14)
        Me.Label18.TabIndex = 88
        Me.Label18.Text = "5"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24.Location = New System.Drawing.Point(20, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(166, 14)
        Me.Label24.TabIndex = 89
        Me.Label24.Text = "Investment expenses"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label42.Location = New System.Drawing.Point(2, 22)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(12, 14)
        Me.Label42.TabIndex = 90
        Me.Label42.Text = "$"
        '
        'txtInvestment
        '
        Me.txtInvestment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInvestment.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtInvestment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtInvestment.Location = New System.Drawing.Point(16, 20)
        Me.txtInvestment.Name = "txtInvestment"
        Me.txtInvestment.Size = New System.Drawing.Size(168, 18)
        Me.txtInvestment.TabIndex = 91
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label44)
        Me.Panel19.Controls.Add(Me.Label46)
        Me.Panel19.Controls.Add(Me.Label34)
        Me.Panel19.Controls.Add(Me.txtForeignTax)
        Me.Panel19.Location = New System.Drawing.Point(380, 224)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(190, 44)
        Me.Panel19.TabIndex = 92
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label44.Location = New System.Drawing.Point(2, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(18, 14)
        Me.Label44.TabIndex = 93
        Me.Label44.Text = "6"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label46.Location = New System.Drawing.Point(20, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(166, 14)
        Me.Label46.TabIndex = 94
        Me.Label46.Text = "Foreign tax paid"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label34.Location = New System.Drawing.Point(2, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(12, 14)
        Me.Label34.TabIndex = 95
        Me.Label34.Text = "$"
        '
        'txtForeignTax
        '
        Me.txtForeignTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForeignTax.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtForeignTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtForeignTax.Location = New System.Drawing.Point(16, 20)
        Me.txtForeignTax.Name = "txtForeignTax"
        Me.txtForeignTax.Size = New System.Drawing.Size(168, 18)
        Me.txtForeignTax.TabIndex = 96
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label5)
        Me.Panel18.Controls.Add(Me.Label7)
        Me.Panel18.Controls.Add(Me.txtForeignOrUSpossession)
        Me.Panel18.Location = New System.Drawing.Point(570, 224)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(190, 44)
        Me.Panel18.TabIndex = 97
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 14)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "7"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label7.Location = New System.Drawing.Point(20, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(166, 14)
        Me.Label7.TabIndex = 99
        Me.Label7.Text = "Foreign country or U.S. possession"
        '
        'txtForeignOrUSpossession
        '
        Me.txtForeignOrUSpossession.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForeignOrUSpossession.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtForeignOrUSpossession.Location = New System.Drawing.Point(4, 20)
        Me.txtForeignOrUSpossession.Name = "txtForeignOrUSpossession"
        Me.txtForeignOrUSpossession.Size = New System.Drawing.Size(180, 18)
        Me.txtForeignOrUSpossession.TabIndex = 100
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.Label50)
        Me.Panel7.Controls.Add(Me.txtTaxExempt)
        Me.Panel7.Location = New System.Drawing.Point(380, 268)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(190, 44)
        Me.Panel7.TabIndex = 101
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label21.Location = New System.Drawing.Point(2, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(18, 14)
        Me.Label21.TabIndex = 102
        Me.Label21.Text = "8"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label25.Location = New System.Drawing.Point(20, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(166, 14)
        Me.Label25.TabIndex = 103
        Me.Label25.Text = "Tax-exempt interest"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label50.Location = New System.Drawing.Point(2, 22)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(12, 14)
        Me.Label50.TabIndex = 104
        Me.Label50.Text = "$"
        '
        'txtTaxExempt
        '
        Me.txtTaxExempt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxExempt.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTaxExempt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTaxExempt.Location = New System.Drawing.Point(16, 20)
        Me.txtTaxExempt.Name = "txtTaxExempt"
        Me.txtTaxExempt.Size = New System.Drawing.Size(168, 18)
        Me.txtTaxExempt.TabIndex = 105
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label47)
        Me.Panel20.Controls.Add(Me.Label49)
        Me.Panel20.Controls.Add(Me.Label51)
        Me.Panel20.Controls.Add(Me.txtSpecifiedPrivate)
        Me.Panel20.Location = New System.Drawing.Point(570, 268)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(190, 44)
        Me.Panel20.TabIndex = 106
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label47.Location = New System.Drawing.Point(2, 2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(18, 14)
        Me.Label47.TabIndex = 107
        Me.Label47.Text = "9"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label49.Location = New System.Drawing.Point(20, 2)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(166, 14)
        Me.Label49.TabIndex = 108
        Me.Label49.Text = "Specified private activity bond interest"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label51.Location = New System.Drawing.Point(2, 22)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(12, 14)
        Me.Label51.TabIndex = 109
        Me.Label51.Text = "$"
        '
        'txtSpecifiedPrivate
        '
        Me.txtSpecifiedPrivate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSpecifiedPrivate.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtSpecifiedPrivate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSpecifiedPrivate.Location = New System.Drawing.Point(16, 20)
        Me.txtSpecifiedPrivate.Name = "txtSpecifiedPrivate"
        Me.txtSpecifiedPrivate.Size = New System.Drawing.Size(168, 18)
        Me.txtSpecifiedPrivate.TabIndex = 110
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label48)
        Me.Panel8.Controls.Add(Me.Label54)
        Me.Panel8.Controls.Add(Me.Label52)
        Me.Panel8.Controls.Add(Me.txtMarketDiscount)
        Me.Panel8.Location = New System.Drawing.Point(380, 312)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(190, 44)
        Me.Panel8.TabIndex = 111
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label48.Location = New System.Drawing.Point(2, 2)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(18, 14)
        Me.Label48.TabIndex = 112
        Me.Label48.Text = "10"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label54.Location = New System.Drawing.Point(20, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(166, 14)
        Me.Label54.TabIndex = 113
        Me.Label54.Text = "Market discount"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label52.Location = New System.Drawing.Point(2, 22)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(12, 14)
        Me.Label52.TabIndex = 114
        Me.Label52.Text = "$"
        '
        'txtMarketDiscount
        '
        Me.txtMarketDiscount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMarketDiscount.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMarketDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMarketDiscount.Location = New System.Drawing.Point(16, 20)
        Me.txtMarketDiscount.Name = "txtMarketDiscount"
        Me.txtMarketDiscount.Size = New System.Drawing.Size(168, 18)
        Me.txtMarketDiscount.TabIndex = 115
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label58)
        Me.Panel21.Controls.Add(Me.Label59)
        Me.Panel21.Controls.Add(Me.Label53)
        Me.Panel21.Controls.Add(Me.txtBondPremium)
        Me.Panel21.Location = New System.Drawing.Point(570, 312)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(190, 44)
        Me.Panel21.TabIndex = 116
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label58.Location = New System.Drawing.Point(2, 2)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(18, 14)
        Me.Label58.TabIndex = 117
        Me.Label58.Text = "11"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label59.Location = New System.Drawing.Point(20, 2)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(166, 14)
        Me.Label59.TabIndex = 118
        Me.Label59.Text = "Bond premium"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label53.Location = New System.Drawing.Point(2, 22)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(12, 14)
        Me.Label53.TabIndex = 119
        Me.Label53.Text = "$"
        '
        'txtBondPremium
        '
        Me.txtBondPremium.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBondPremium.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtBondPremium.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtBondPremium.Location = New System.Drawing.Point(16, 20)
        Me.txtBondPremium.Name = "txtBondPremium"
        Me.txtBondPremium.Size = New System.Drawing.Size(168, 18)
        Me.txtBondPremium.TabIndex = 120
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label61)
        Me.Panel22.Controls.Add(Me.Label62)
        Me.Panel22.Controls.Add(Me.Label55)
        Me.Panel22.Controls.Add(Me.txtBondPremiumOnTreasury)
        Me.Panel22.Location = New System.Drawing.Point(380, 356)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(190, 44)
        Me.Panel22.TabIndex = 121
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label61.Location = New System.Drawing.Point(2, 2)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(18, 14)
        Me.Label61.TabIndex = 122
        Me.Label61.Text = "12"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label62.Location = New System.Drawing.Point(20, 2)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(166, 14)
        Me.Label62.TabIndex = 123
        Me.Label62.Text = "Bond premium on Treasury obligations"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label55.Location = New System.Drawing.Point(2, 22)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(12, 14)
        Me.Label55.TabIndex = 124
        Me.Label55.Text = "$"
        '
        'txtBondPremiumOnTreasury
        '
        Me.txtBondPremiumOnTreasury.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBondPremiumOnTreasury.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtBondPremiumOnTreasury.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtBondPremiumOnTreasury.Location = New System.Drawing.Point(16, 20)
        Me.txtBondPremiumOnTreasury.Name = "txtBondPremiumOnTreasury"
        Me.txtBondPremiumOnTreasury.Size = New System.Drawing.Size(168, 18)
        Me.txtBondPremiumOnTreasury.TabIndex = 125
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label64)
        Me.Panel23.Controls.Add(Me.Label65)
        Me.Panel23.Controls.Add(Me.Label60)
        Me.Panel23.Controls.Add(Me.txtBondPremiumOnTaxExempt)
        Me.Panel23.Location = New System.Drawing.Point(570, 356)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(190, 44)
        Me.Panel23.TabIndex = 126
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label64.Location = New System.Drawing.Point(2, 2)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(18, 14)
        Me.Label64.TabIndex = 127
        Me.Label64.Text = "13"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label65.Location = New System.Drawing.Point(20, 2)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(166, 14)
        Me.Label65.TabIndex = 128
        Me.Label65.Text = "Bond premium on tax-exempt bond"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label60.Location = New System.Drawing.Point(2, 22)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(12, 14)
        Me.Label60.TabIndex = 129
        Me.Label60.Text = "$"
        '
        'txtBondPremiumOnTaxExempt
        '
        Me.txtBondPremiumOnTaxExempt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBondPremiumOnTaxExempt.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtBondPremiumOnTaxExempt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtBondPremiumOnTaxExempt.Location = New System.Drawing.Point(16, 20)
        Me.txtBondPremiumOnTaxExempt.Name = "txtBondPremiumOnTaxExempt"
        Me.txtBondPremiumOnTaxExempt.Size = New System.Drawing.Size(168, 18)
        Me.txtBondPremiumOnTaxExempt.TabIndex = 130
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label67)
        Me.Panel25.Controls.Add(Me.Label68)
        Me.Panel25.Controls.Add(Me.txtTaxExemptAndCUSIPNo)
        Me.Panel25.Location = New System.Drawing.Point(380, 400)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(380, 42)
        Me.Panel25.TabIndex = 131
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label67.Location = New System.Drawing.Point(2, 2)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(18, 14)
        Me.Label67.TabIndex = 132
        Me.Label67.Text = "14"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label68.Location = New System.Drawing.Point(20, 2)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(356, 14)
        Me.Label68.TabIndex = 133
        Me.Label68.Text = "Tax-exempt and tax credit bond CUSIP no."
        '
        'txtTaxExemptAndCUSIPNo
        '
        Me.txtTaxExemptAndCUSIPNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxExemptAndCUSIPNo.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTaxExemptAndCUSIPNo.Location = New System.Drawing.Point(4, 20)
        Me.txtTaxExemptAndCUSIPNo.Name = "txtTaxExemptAndCUSIPNo"
        Me.txtTaxExemptAndCUSIPNo.Size = New System.Drawing.Size(370, 18)
        Me.txtTaxExemptAndCUSIPNo.TabIndex = 134
        '
        'lblEfileMsg
        '
        Me.lblEfileMsg.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.lblEfileMsg.Location = New System.Drawing.Point(4, 510)
        Me.lblEfileMsg.Name = "lblEfileMsg"
        Me.lblEfileMsg.Size = New System.Drawing.Size(500, 16)
        Me.lblEfileMsg.TabIndex = 135
        Me.lblEfileMsg.Text = ""
        '
        'lblTaxCount
        '
        Me.lblTaxCount.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.lblTaxCount.Location = New System.Drawing.Point(520, 510)
        Me.lblTaxCount.Name = "lblTaxCount"
        Me.lblTaxCount.Size = New System.Drawing.Size(236, 16)
        Me.lblTaxCount.TabIndex = 136
        Me.lblTaxCount.Text = ""
        '
        'Label24_17
        '
        Me.Label24_17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_17.Location = New System.Drawing.Point(4, 530)
        Me.Label24_17.Name = "Label24_17"
        Me.Label24_17.Size = New System.Drawing.Size(110, 14)
        Me.Label24_17.TabIndex = 137
        Me.Label24_17.Text = "Form 1099-INT"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label56.Location = New System.Drawing.Point(120, 530)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(100, 14)
        Me.Label56.TabIndex = 138
        Me.Label56.Text = "Cat. No. 14410K"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label73.Location = New System.Drawing.Point(226, 530)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(150, 14)
        Me.Label73.TabIndex = 139
        Me.Label73.Text = "www.irs.gov/Form1099INT"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label69.Location = New System.Drawing.Point(380, 530)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(376, 14)
        Me.Label69.TabIndex = 140
        Me.Label69.Text = "Department of the Treasury - Internal Revenue Service"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label72.Location = New System.Drawing.Point(4, 546)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(752, 14)
        Me.Label72.TabIndex = 141
        Me.Label72.Text = "Do Not Cut or Separate Forms on This Page"
        '
        'IrsForm1099IntUc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.lblEfileMsg)
        Me.Controls.Add(Me.lblTaxCount)
        Me.Controls.Add(Me.Label24_17)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label72)
        Me.Name = "IrsForm1099IntUc"
        Me.Size = New System.Drawing.Size(762, 564)
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
