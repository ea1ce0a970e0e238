Partial Class IrsForm1099Ruc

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
        Me.txtAmtGrossDistribution = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtAmtTaxable = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.chkIsNotDetermined = New System.Windows.Forms.CheckBox()
        Me.chkIsTotalDistribution = New System.Windows.Forms.CheckBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtAmtCapitalGain = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtAmtFederalTax = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label24_8 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtAmtInsurance = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtAmtSecurities = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtDistributionCode = New System.Windows.Forms.TextBox()
        Me.chkIsIRASEPSIMPLE = New System.Windows.Forms.CheckBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtAmtOther = New System.Windows.Forms.TextBox()
        Me.txtPercentOther = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtYourPercentage = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtAmtTotalContribution = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtAmtToIRR = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtFirstYearOfRoth = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.chkIsFATCA = New System.Windows.Forms.CheckBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.dtpPaymentDate = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtState1 = New System.Windows.Forms.TextBox()
        Me.txtStateIdNo1 = New System.Windows.Forms.TextBox()
        Me.txtState2 = New System.Windows.Forms.TextBox()
        Me.txtStateIdNo2 = New System.Windows.Forms.TextBox()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtStateDistribution1 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtStateDistribution2 = New System.Windows.Forms.TextBox()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtLocalTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txtLocalTaxWithheld2 = New System.Windows.Forms.TextBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtLocal1 = New System.Windows.Forms.TextBox()
        Me.txtLocal2 = New System.Windows.Forms.TextBox()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtLocalDistribution1 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txtLocalDistribution2 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.lblEfileMsg = New System.Windows.Forms.Label()
        Me.lblTaxCount = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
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
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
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
        Me.Label1.Text = "Form 1099-R"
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
        Me.Label2.Text = "Distributions From Pensions, Annuities, etc."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(600, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 28)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "OMB No. 1545-0119"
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
        Me.Panel3.Controls.Add(Me.txtAmtGrossDistribution)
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
        Me.Label7.Text = "Gross distribution"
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
        'txtAmtGrossDistribution
        '
        Me.txtAmtGrossDistribution.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtGrossDistribution.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtGrossDistribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtGrossDistribution.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtGrossDistribution.Name = "txtAmtGrossDistribution"
        Me.txtAmtGrossDistribution.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtGrossDistribution.TabIndex = 20
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.txtAmtTaxable)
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
        Me.Label9.Text = "2a"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label10.Location = New System.Drawing.Point(26, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 14)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Taxable amount"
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
        'txtAmtTaxable
        '
        Me.txtAmtTaxable.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtTaxable.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtTaxable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtTaxable.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtTaxable.Name = "txtAmtTaxable"
        Me.txtAmtTaxable.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtTaxable.TabIndex = 25
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.txtFederalNum)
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
        'txtFederalNum
        '
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFederalNum.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Location = New System.Drawing.Point(4, 17)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.Size = New System.Drawing.Size(182, 18)
        Me.txtFederalNum.TabIndex = 28
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.txtTaxpayerNo)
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
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxpayerNo.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(4, 17)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(182, 18)
        Me.txtTaxpayerNo.TabIndex = 31
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.chkIsNotDetermined)
        Me.Panel7.Controls.Add(Me.chkIsTotalDistribution)
        Me.Panel7.Location = New System.Drawing.Point(380, 180)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(380, 39)
        Me.Panel7.TabIndex = 32
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(2, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 14)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "2b"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label15.Location = New System.Drawing.Point(26, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(350, 14)
        Me.Label15.TabIndex = 34
        Me.Label15.Text = "Check if:"
        '
        'chkIsNotDetermined
        '
        Me.chkIsNotDetermined.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsNotDetermined.Location = New System.Drawing.Point(4, 17)
        Me.chkIsNotDetermined.Name = "chkIsNotDetermined"
        Me.chkIsNotDetermined.Size = New System.Drawing.Size(184, 18)
        Me.chkIsNotDetermined.TabIndex = 35
        Me.chkIsNotDetermined.Text = "Taxable amount not determined"
        '
        'chkIsTotalDistribution
        '
        Me.chkIsTotalDistribution.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsTotalDistribution.Location = New System.Drawing.Point(191, 17)
        Me.chkIsTotalDistribution.Name = "chkIsTotalDistribution"
        Me.chkIsTotalDistribution.Size = New System.Drawing.Size(184, 18)
        Me.chkIsTotalDistribution.TabIndex = 36
        Me.chkIsTotalDistribution.Text = "Total distribution"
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
        Me.Panel8.TabIndex = 37
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label16.Location = New System.Drawing.Point(2, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(374, 14)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "RECIPIENT'S name (first, middle initial, last, suffix)"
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
        Me.txtRecipientNameFirst.TabIndex = 39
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
        Me.txtRecipientNameMiddleInitial.TabIndex = 40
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
        Me.txtRecipientNameLast.TabIndex = 41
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
        Me.txtRecipientNameSuffix.TabIndex = 42
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label17.Location = New System.Drawing.Point(4, 39)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 14)
        Me.Label17.TabIndex = 43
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
        Me.txtCompanyName.TabIndex = 44
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Controls.Add(Me.Label19)
        Me.Panel9.Controls.Add(Me.Label20)
        Me.Panel9.Controls.Add(Me.txtAmtCapitalGain)
        Me.Panel9.Location = New System.Drawing.Point(380, 219)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(190, 59)
        Me.Panel9.TabIndex = 45
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(2, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 14)
        Me.Label18.TabIndex = 46
        Me.Label18.Text = "3"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label19.Location = New System.Drawing.Point(26, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(160, 27)
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "Capital gain (included in box 2a)"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(4, 32)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(10, 14)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "$"
        '
        'txtAmtCapitalGain
        '
        Me.txtAmtCapitalGain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtCapitalGain.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtCapitalGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtCapitalGain.Location = New System.Drawing.Point(14, 30)
        Me.txtAmtCapitalGain.Name = "txtAmtCapitalGain"
        Me.txtAmtCapitalGain.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtCapitalGain.TabIndex = 49
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label21)
        Me.Panel10.Controls.Add(Me.Label22)
        Me.Panel10.Controls.Add(Me.Label23)
        Me.Panel10.Controls.Add(Me.txtAmtFederalTax)
        Me.Panel10.Location = New System.Drawing.Point(570, 219)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(190, 59)
        Me.Panel10.TabIndex = 50
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(2, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 14)
        Me.Label21.TabIndex = 51
        Me.Label21.Text = "4"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label22.Location = New System.Drawing.Point(26, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(160, 14)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "Federal income tax withheld"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label23.Location = New System.Drawing.Point(4, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(10, 14)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "$"
        '
        'txtAmtFederalTax
        '
        Me.txtAmtFederalTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFederalTax.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtFederalTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtFederalTax.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtFederalTax.Name = "txtAmtFederalTax"
        Me.txtAmtFederalTax.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtFederalTax.TabIndex = 54
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label24)
        Me.Panel11.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel11.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel11.Location = New System.Drawing.Point(0, 278)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(380, 65)
        Me.Panel11.TabIndex = 55
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24.Location = New System.Drawing.Point(2, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(374, 14)
        Me.Label24.TabIndex = 56
        Me.Label24.Text = "Street address (including apt. no.)"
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
        Me.txtRecipientAddressLine1.TabIndex = 57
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
        Me.txtRecipientAddressLine2.TabIndex = 58
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label24_8)
        Me.Panel12.Controls.Add(Me.Label25)
        Me.Panel12.Controls.Add(Me.Label26)
        Me.Panel12.Controls.Add(Me.txtAmtInsurance)
        Me.Panel12.Location = New System.Drawing.Point(380, 278)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(190, 65)
        Me.Panel12.TabIndex = 59
        '
        'Label24_8
        '
        Me.Label24_8.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_8.Location = New System.Drawing.Point(2, 2)
        Me.Label24_8.Name = "Label24_8"
        Me.Label24_8.Size = New System.Drawing.Size(24, 14)
        Me.Label24_8.TabIndex = 60
        Me.Label24_8.Text = "5"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label25.Location = New System.Drawing.Point(26, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(160, 40)
        Me.Label25.TabIndex = 61
        Me.Label25.Text = "Employee contributions/Designated Roth contributions or insurance premiums"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label26.Location = New System.Drawing.Point(4, 45)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(10, 14)
        Me.Label26.TabIndex = 62
        Me.Label26.Text = "$"
        '
        'txtAmtInsurance
        '
        Me.txtAmtInsurance.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtInsurance.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtInsurance.Location = New System.Drawing.Point(14, 43)
        Me.txtAmtInsurance.Name = "txtAmtInsurance"
        Me.txtAmtInsurance.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtInsurance.TabIndex = 63
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label27)
        Me.Panel13.Controls.Add(Me.Label28)
        Me.Panel13.Controls.Add(Me.Label29)
        Me.Panel13.Controls.Add(Me.txtAmtSecurities)
        Me.Panel13.Location = New System.Drawing.Point(570, 278)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(190, 65)
        Me.Panel13.TabIndex = 64
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(2, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 14)
        Me.Label27.TabIndex = 65
        Me.Label27.Text = "6"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label28.Location = New System.Drawing.Point(26, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(160, 27)
        Me.Label28.TabIndex = 66
        Me.Label28.Text = "Net unrealized appreciation in employer's securities"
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
        'txtAmtSecurities
        '
        Me.txtAmtSecurities.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtSecurities.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtSecurities.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtSecurities.Location = New System.Drawing.Point(14, 30)
        Me.txtAmtSecurities.Name = "txtAmtSecurities"
        Me.txtAmtSecurities.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtSecurities.TabIndex = 68
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label30)
        Me.Panel14.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel14.Location = New System.Drawing.Point(0, 343)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(380, 39)
        Me.Panel14.TabIndex = 69
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label30.Location = New System.Drawing.Point(2, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(374, 14)
        Me.Label30.TabIndex = 70
        Me.Label30.Text = "City or town, state or province, country, and ZIP or foreign postal code"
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
        Me.Panel15.Controls.Add(Me.Label31)
        Me.Panel15.Controls.Add(Me.Label32)
        Me.Panel15.Controls.Add(Me.txtDistributionCode)
        Me.Panel15.Controls.Add(Me.chkIsIRASEPSIMPLE)
        Me.Panel15.Location = New System.Drawing.Point(380, 343)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(190, 39)
        Me.Panel15.TabIndex = 72
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.Location = New System.Drawing.Point(2, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 14)
        Me.Label31.TabIndex = 73
        Me.Label31.Text = "7"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label32.Location = New System.Drawing.Point(26, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 14)
        Me.Label32.TabIndex = 74
        Me.Label32.Text = "Distribution code(s)"
        '
        'txtDistributionCode
        '
        Me.txtDistributionCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDistributionCode.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtDistributionCode.Location = New System.Drawing.Point(4, 17)
        Me.txtDistributionCode.Name = "txtDistributionCode"
        Me.txtDistributionCode.Size = New System.Drawing.Size(59, 18)
        Me.txtDistributionCode.TabIndex = 75
        '
        'chkIsIRASEPSIMPLE
        '
        Me.chkIsIRASEPSIMPLE.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsIRASEPSIMPLE.Location = New System.Drawing.Point(66, 17)
        Me.chkIsIRASEPSIMPLE.Name = "chkIsIRASEPSIMPLE"
        Me.chkIsIRASEPSIMPLE.Size = New System.Drawing.Size(119, 18)
        Me.chkIsIRASEPSIMPLE.TabIndex = 76
        Me.chkIsIRASEPSIMPLE.Text = "IRA/SEP/SIMPLE"
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label33)
        Me.Panel16.Controls.Add(Me.Label34)
        Me.Panel16.Controls.Add(Me.Label35)
        Me.Panel16.Controls.Add(Me.txtAmtOther)
        Me.Panel16.Controls.Add(Me.txtPercentOther)
        Me.Panel16.Controls.Add(Me.Label36)
        Me.Panel16.Location = New System.Drawing.Point(570, 343)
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
        Me.Label33.Text = "8"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label34.Location = New System.Drawing.Point(26, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(160, 14)
        Me.Label34.TabIndex = 79
        Me.Label34.Text = "Other"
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
        'txtAmtOther
        '
        Me.txtAmtOther.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtOther.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtOther.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtOther.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtOther.Name = "txtAmtOther"
        Me.txtAmtOther.Size = New System.Drawing.Size(113, 18)
        Me.txtAmtOther.TabIndex = 81
        '
        'txtPercentOther
        '
        Me.txtPercentOther.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPercentOther.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPercentOther.Location = New System.Drawing.Point(130, 17)
        Me.txtPercentOther.Name = "txtPercentOther"
        Me.txtPercentOther.Size = New System.Drawing.Size(41, 18)
        Me.txtPercentOther.TabIndex = 82
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label36.Location = New System.Drawing.Point(174, 19)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(12, 14)
        Me.Label36.TabIndex = 83
        Me.Label36.Text = "%"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label37)
        Me.Panel17.Controls.Add(Me.Label38)
        Me.Panel17.Controls.Add(Me.txtYourPercentage)
        Me.Panel17.Controls.Add(Me.Label39)
        Me.Panel17.Location = New System.Drawing.Point(0, 382)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(190, 52)
        Me.Panel17.TabIndex = 84
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.Location = New System.Drawing.Point(2, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 14)
        Me.Label37.TabIndex = 85
        Me.Label37.Text = "9a"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label38.Location = New System.Drawing.Point(26, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(160, 27)
        Me.Label38.TabIndex = 86
        Me.Label38.Text = "Your percentage of total distribution"
        '
        'txtYourPercentage
        '
        Me.txtYourPercentage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtYourPercentage.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtYourPercentage.Location = New System.Drawing.Point(4, 30)
        Me.txtYourPercentage.Name = "txtYourPercentage"
        Me.txtYourPercentage.Size = New System.Drawing.Size(167, 18)
        Me.txtYourPercentage.TabIndex = 87
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(174, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(12, 14)
        Me.Label39.TabIndex = 88
        Me.Label39.Text = "%"
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label40)
        Me.Panel18.Controls.Add(Me.Label41)
        Me.Panel18.Controls.Add(Me.Label42)
        Me.Panel18.Controls.Add(Me.txtAmtTotalContribution)
        Me.Panel18.Location = New System.Drawing.Point(190, 382)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(190, 52)
        Me.Panel18.TabIndex = 89
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.Location = New System.Drawing.Point(2, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 14)
        Me.Label40.TabIndex = 90
        Me.Label40.Text = "9b"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label41.Location = New System.Drawing.Point(26, 2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(160, 14)
        Me.Label41.TabIndex = 91
        Me.Label41.Text = "Total employee contributions"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label42.Location = New System.Drawing.Point(4, 19)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(10, 14)
        Me.Label42.TabIndex = 92
        Me.Label42.Text = "$"
        '
        'txtAmtTotalContribution
        '
        Me.txtAmtTotalContribution.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtTotalContribution.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtTotalContribution.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtTotalContribution.Location = New System.Drawing.Point(14, 17)
        Me.txtAmtTotalContribution.Name = "txtAmtTotalContribution"
        Me.txtAmtTotalContribution.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtTotalContribution.TabIndex = 93
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label43)
        Me.Panel19.Controls.Add(Me.Label44)
        Me.Panel19.Controls.Add(Me.Label45)
        Me.Panel19.Controls.Add(Me.txtAmtToIRR)
        Me.Panel19.Location = New System.Drawing.Point(380, 382)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(190, 52)
        Me.Panel19.TabIndex = 94
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.Location = New System.Drawing.Point(2, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 14)
        Me.Label43.TabIndex = 95
        Me.Label43.Text = "10"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label44.Location = New System.Drawing.Point(26, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(160, 27)
        Me.Label44.TabIndex = 96
        Me.Label44.Text = "Amount allocable to IRR within 5 years"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label45.Location = New System.Drawing.Point(4, 32)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(10, 14)
        Me.Label45.TabIndex = 97
        Me.Label45.Text = "$"
        '
        'txtAmtToIRR
        '
        Me.txtAmtToIRR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtToIRR.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtToIRR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtToIRR.Location = New System.Drawing.Point(14, 30)
        Me.txtAmtToIRR.Name = "txtAmtToIRR"
        Me.txtAmtToIRR.Size = New System.Drawing.Size(172, 18)
        Me.txtAmtToIRR.TabIndex = 98
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label46)
        Me.Panel20.Controls.Add(Me.Label47)
        Me.Panel20.Controls.Add(Me.txtFirstYearOfRoth)
        Me.Panel20.Location = New System.Drawing.Point(570, 382)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(190, 52)
        Me.Panel20.TabIndex = 99
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.Location = New System.Drawing.Point(2, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(24, 14)
        Me.Label46.TabIndex = 100
        Me.Label46.Text = "11"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label47.Location = New System.Drawing.Point(26, 2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(160, 14)
        Me.Label47.TabIndex = 101
        Me.Label47.Text = "1st year of desig. Roth contrib."
        '
        'txtFirstYearOfRoth
        '
        Me.txtFirstYearOfRoth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFirstYearOfRoth.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFirstYearOfRoth.Location = New System.Drawing.Point(4, 17)
        Me.txtFirstYearOfRoth.Name = "txtFirstYearOfRoth"
        Me.txtFirstYearOfRoth.Size = New System.Drawing.Size(182, 18)
        Me.txtFirstYearOfRoth.TabIndex = 102
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label48)
        Me.Panel21.Controls.Add(Me.txtAccountNumber)
        Me.Panel21.Location = New System.Drawing.Point(0, 434)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(380, 39)
        Me.Panel21.TabIndex = 103
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label48.Location = New System.Drawing.Point(2, 2)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(374, 14)
        Me.Label48.TabIndex = 104
        Me.Label48.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAccountNumber.Location = New System.Drawing.Point(4, 17)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(372, 18)
        Me.txtAccountNumber.TabIndex = 105
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label49)
        Me.Panel22.Controls.Add(Me.chkIsFATCA)
        Me.Panel22.Location = New System.Drawing.Point(380, 434)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(190, 39)
        Me.Panel22.TabIndex = 106
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label49.Location = New System.Drawing.Point(2, 2)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(184, 14)
        Me.Label49.TabIndex = 107
        Me.Label49.Text = "FATCA filing requirement"
        '
        'chkIsFATCA
        '
        Me.chkIsFATCA.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsFATCA.Location = New System.Drawing.Point(4, 17)
        Me.chkIsFATCA.Name = "chkIsFATCA"
        Me.chkIsFATCA.Size = New System.Drawing.Size(182, 18)
        Me.chkIsFATCA.TabIndex = 108
        Me.chkIsFATCA.Text = "FATCA"
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label50)
        Me.Panel23.Controls.Add(Me.dtpPaymentDate)
        Me.Panel23.Location = New System.Drawing.Point(570, 434)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(190, 39)
        Me.Panel23.TabIndex = 109
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label50.Location = New System.Drawing.Point(2, 2)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(184, 14)
        Me.Label50.TabIndex = 110
        Me.Label50.Text = "Date of payment"
        '
        'dtpPaymentDate
        '
        Me.dtpPaymentDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dtpPaymentDate.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.dtpPaymentDate.Location = New System.Drawing.Point(4, 17)
        Me.dtpPaymentDate.Name = "dtpPaymentDate"
        Me.dtpPaymentDate.Size = New System.Drawing.Size(182, 18)
        Me.dtpPaymentDate.TabIndex = 111
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label51)
        Me.Panel24.Controls.Add(Me.Label52)
        Me.Panel24.Controls.Add(Me.Label53)
        Me.Panel24.Controls.Add(Me.txtStateTaxWithheld1)
        Me.Panel24.Controls.Add(Me.Label54)
        Me.Panel24.Controls.Add(Me.txtStateTaxWithheld2)
        Me.Panel24.Location = New System.Drawing.Point(0, 473)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(190, 59)
        Me.Panel24.TabIndex = 112
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label51.Location = New System.Drawing.Point(2, 2)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(24, 14)
        Me.Label51.TabIndex = 113
        Me.Label51.Text = "12"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label52.Location = New System.Drawing.Point(26, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(160, 14)
        Me.Label52.TabIndex = 114
        Me.Label52.Text = "State tax withheld"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label53.Location = New System.Drawing.Point(4, 19)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(10, 14)
        Me.Label53.TabIndex = 115
        Me.Label53.Text = "$"
        '
        'txtStateTaxWithheld1
        '
        Me.txtStateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateTaxWithheld1.Location = New System.Drawing.Point(14, 17)
        Me.txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        Me.txtStateTaxWithheld1.Size = New System.Drawing.Size(172, 18)
        Me.txtStateTaxWithheld1.TabIndex = 116
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label54.Location = New System.Drawing.Point(4, 39)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(10, 14)
        Me.Label54.TabIndex = 117
        Me.Label54.Text = "$"
        '
        'txtStateTaxWithheld2
        '
        Me.txtStateTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateTaxWithheld2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateTaxWithheld2.Location = New System.Drawing.Point(14, 37)
        Me.txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        Me.txtStateTaxWithheld2.Size = New System.Drawing.Size(172, 18)
        Me.txtStateTaxWithheld2.TabIndex = 118
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label55)
        Me.Panel25.Controls.Add(Me.Label56)
        Me.Panel25.Controls.Add(Me.txtState1)
        Me.Panel25.Controls.Add(Me.txtStateIdNo1)
        Me.Panel25.Controls.Add(Me.txtState2)
        Me.Panel25.Controls.Add(Me.txtStateIdNo2)
        Me.Panel25.Location = New System.Drawing.Point(190, 473)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(190, 59)
        Me.Panel25.TabIndex = 119
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(24, 14)
        Me.Label55.TabIndex = 120
        Me.Label55.Text = "13"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label56.Location = New System.Drawing.Point(26, 2)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(160, 14)
        Me.Label56.TabIndex = 121
        Me.Label56.Text = "State/Payer's state no."
        '
        'txtState1
        '
        Me.txtState1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtState1.Location = New System.Drawing.Point(4, 17)
        Me.txtState1.Name = "txtState1"
        Me.txtState1.Size = New System.Drawing.Size(44, 18)
        Me.txtState1.TabIndex = 122
        '
        'txtStateIdNo1
        '
        Me.txtStateIdNo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIdNo1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateIdNo1.Location = New System.Drawing.Point(51, 17)
        Me.txtStateIdNo1.Name = "txtStateIdNo1"
        Me.txtStateIdNo1.Size = New System.Drawing.Size(134, 18)
        Me.txtStateIdNo1.TabIndex = 123
        '
        'txtState2
        '
        Me.txtState2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtState2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtState2.Location = New System.Drawing.Point(4, 37)
        Me.txtState2.Name = "txtState2"
        Me.txtState2.Size = New System.Drawing.Size(44, 18)
        Me.txtState2.TabIndex = 124
        '
        'txtStateIdNo2
        '
        Me.txtStateIdNo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIdNo2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateIdNo2.Location = New System.Drawing.Point(51, 37)
        Me.txtStateIdNo2.Name = "txtStateIdNo2"
        Me.txtStateIdNo2.Size = New System.Drawing.Size(134, 18)
        Me.txtStateIdNo2.TabIndex = 125
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label57)
        Me.Panel30.Controls.Add(Me.Label58)
        Me.Panel30.Controls.Add(Me.Label59)
        Me.Panel30.Controls.Add(Me.txtStateDistribution1)
        Me.Panel30.Controls.Add(Me.Label60)
        Me.Panel30.Controls.Add(Me.txtStateDistribution2)
        Me.Panel30.Location = New System.Drawing.Point(380, 473)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(190, 59)
        Me.Panel30.TabIndex = 126
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label57.Location = New System.Drawing.Point(2, 2)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(24, 14)
        Me.Label57.TabIndex = 127
        Me.Label57.Text = "14"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label58.Location = New System.Drawing.Point(26, 2)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(160, 14)
        Me.Label58.TabIndex = 128
        Me.Label58.Text = "State distribution"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label59.Location = New System.Drawing.Point(4, 19)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(10, 14)
        Me.Label59.TabIndex = 129
        Me.Label59.Text = "$"
        '
        'txtStateDistribution1
        '
        Me.txtStateDistribution1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateDistribution1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateDistribution1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateDistribution1.Location = New System.Drawing.Point(14, 17)
        Me.txtStateDistribution1.Name = "txtStateDistribution1"
        Me.txtStateDistribution1.Size = New System.Drawing.Size(172, 18)
        Me.txtStateDistribution1.TabIndex = 130
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label60.Location = New System.Drawing.Point(4, 39)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(10, 14)
        Me.Label60.TabIndex = 131
        Me.Label60.Text = "$"
        '
        'txtStateDistribution2
        '
        Me.txtStateDistribution2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateDistribution2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateDistribution2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateDistribution2.Location = New System.Drawing.Point(14, 37)
        Me.txtStateDistribution2.Name = "txtStateDistribution2"
        Me.txtStateDistribution2.Size = New System.Drawing.Size(172, 18)
        Me.txtStateDistribution2.TabIndex = 132
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label61)
        Me.Panel31.Controls.Add(Me.Label62)
        Me.Panel31.Controls.Add(Me.Label63)
        Me.Panel31.Controls.Add(Me.txtLocalTaxWithheld1)
        Me.Panel31.Controls.Add(Me.Label64)
        Me.Panel31.Controls.Add(Me.txtLocalTaxWithheld2)
        Me.Panel31.Location = New System.Drawing.Point(570, 473)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(190, 59)
        Me.Panel31.TabIndex = 133
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label61.Location = New System.Drawing.Point(2, 2)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(24, 14)
        Me.Label61.TabIndex = 134
        Me.Label61.Text = "15"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label62.Location = New System.Drawing.Point(26, 2)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(160, 14)
        Me.Label62.TabIndex = 135
        Me.Label62.Text = "Local tax withheld"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label63.Location = New System.Drawing.Point(4, 19)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(10, 14)
        Me.Label63.TabIndex = 136
        Me.Label63.Text = "$"
        '
        'txtLocalTaxWithheld1
        '
        Me.txtLocalTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalTaxWithheld1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLocalTaxWithheld1.Location = New System.Drawing.Point(14, 17)
        Me.txtLocalTaxWithheld1.Name = "txtLocalTaxWithheld1"
        Me.txtLocalTaxWithheld1.Size = New System.Drawing.Size(172, 18)
        Me.txtLocalTaxWithheld1.TabIndex = 137
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label64.Location = New System.Drawing.Point(4, 39)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(10, 14)
        Me.Label64.TabIndex = 138
        Me.Label64.Text = "$"
        '
        'txtLocalTaxWithheld2
        '
        Me.txtLocalTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalTaxWithheld2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalTaxWithheld2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLocalTaxWithheld2.Location = New System.Drawing.Point(14, 37)
        Me.txtLocalTaxWithheld2.Name = "txtLocalTaxWithheld2"
        Me.txtLocalTaxWithheld2.Size = New System.Drawing.Size(172, 18)
        Me.txtLocalTaxWithheld2.TabIndex = 139
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label74)
        Me.Panel32.Controls.Add(Me.Label75)
        Me.Panel32.Controls.Add(Me.txtLocal1)
        Me.Panel32.Controls.Add(Me.txtLocal2)
        Me.Panel32.Location = New System.Drawing.Point(0, 532)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(380, 59)
        Me.Panel32.TabIndex = 140
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label74.Location = New System.Drawing.Point(2, 2)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(24, 14)
        Me.Label74.TabIndex = 141
        Me.Label74.Text = "16"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label75.Location = New System.Drawing.Point(26, 2)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(350, 14)
        Me.Label75.TabIndex = 142
        Me.Label75.Text = "Name of locality"
        '
        'txtLocal1
        '
        Me.txtLocal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocal1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocal1.Location = New System.Drawing.Point(4, 17)
        Me.txtLocal1.Name = "txtLocal1"
        Me.txtLocal1.Size = New System.Drawing.Size(372, 18)
        Me.txtLocal1.TabIndex = 143
        '
        'txtLocal2
        '
        Me.txtLocal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocal2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocal2.Location = New System.Drawing.Point(4, 37)
        Me.txtLocal2.Name = "txtLocal2"
        Me.txtLocal2.Size = New System.Drawing.Size(372, 18)
        Me.txtLocal2.TabIndex = 144
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.Label76)
        Me.Panel33.Controls.Add(Me.Label77)
        Me.Panel33.Controls.Add(Me.Label78)
        Me.Panel33.Controls.Add(Me.txtLocalDistribution1)
        Me.Panel33.Controls.Add(Me.Label82)
        Me.Panel33.Controls.Add(Me.txtLocalDistribution2)
        Me.Panel33.Location = New System.Drawing.Point(380, 532)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(380, 59)
        Me.Panel33.TabIndex = 145
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label76.Location = New System.Drawing.Point(2, 2)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(24, 14)
        Me.Label76.TabIndex = 146
        Me.Label76.Text = "17"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label77.Location = New System.Drawing.Point(26, 2)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(350, 14)
        Me.Label77.TabIndex = 147
        Me.Label77.Text = "Local distribution"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label78.Location = New System.Drawing.Point(4, 19)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(10, 14)
        Me.Label78.TabIndex = 148
        Me.Label78.Text = "$"
        '
        'txtLocalDistribution1
        '
        Me.txtLocalDistribution1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalDistribution1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalDistribution1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLocalDistribution1.Location = New System.Drawing.Point(14, 17)
        Me.txtLocalDistribution1.Name = "txtLocalDistribution1"
        Me.txtLocalDistribution1.Size = New System.Drawing.Size(362, 18)
        Me.txtLocalDistribution1.TabIndex = 149
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label82.Location = New System.Drawing.Point(4, 39)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(10, 14)
        Me.Label82.TabIndex = 150
        Me.Label82.Text = "$"
        '
        'txtLocalDistribution2
        '
        Me.txtLocalDistribution2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalDistribution2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalDistribution2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLocalDistribution2.Location = New System.Drawing.Point(14, 37)
        Me.txtLocalDistribution2.Name = "txtLocalDistribution2"
        Me.txtLocalDistribution2.Size = New System.Drawing.Size(362, 18)
        Me.txtLocalDistribution2.TabIndex = 151
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label83.Location = New System.Drawing.Point(4, 595)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(372, 14)
        Me.Label83.TabIndex = 152
        Me.Label83.Text = "Copy A"
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label84.Location = New System.Drawing.Point(4, 610)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(372, 14)
        Me.Label84.TabIndex = 153
        Me.Label84.Text = "For Internal Revenue Service Center"
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label85.Location = New System.Drawing.Point(4, 625)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(372, 14)
        Me.Label85.TabIndex = 154
        Me.Label85.Text = "File with Form 1096."
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label86.Location = New System.Drawing.Point(4, 640)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(372, 14)
        Me.Label86.TabIndex = 155
        Me.Label86.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the"
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label87.Location = New System.Drawing.Point(384, 595)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(372, 14)
        Me.Label87.TabIndex = 156
        Me.Label87.Text = "current General Instructions for Certain Information Returns."
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label88.Location = New System.Drawing.Point(384, 610)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(372, 14)
        Me.Label88.TabIndex = 157
        Me.Label88.Text = "Form 1099-R"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label89.Location = New System.Drawing.Point(384, 625)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(372, 14)
        Me.Label89.TabIndex = 158
        Me.Label89.Text = "Distributions From Pensions, Annuities, etc."
        '
        'Label90
        '
        Me.Label90.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label90.Location = New System.Drawing.Point(384, 640)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(372, 14)
        Me.Label90.TabIndex = 159
        Me.Label90.Text = "www.irs.gov/Form1099R"
        '
        'lblClientId
        '
        Me.lblClientId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClientId.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblClientId.Visible = False
        Me.lblClientId.Location = New System.Drawing.Point(4, 655)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(60, 18)
        Me.lblClientId.TabIndex = 160
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox4.Visible = False
        Me.TextBox4.Location = New System.Drawing.Point(70, 655)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(60, 18)
        Me.TextBox4.TabIndex = 161
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox5.Visible = False
        Me.TextBox5.Location = New System.Drawing.Point(140, 655)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(60, 18)
        Me.TextBox5.TabIndex = 162
        '
        'TextBox9
        '
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox9.Visible = False
        Me.TextBox9.Location = New System.Drawing.Point(210, 655)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(60, 18)
        Me.TextBox9.TabIndex = 163
        '
        'lblEfileMsg
        '
        Me.lblEfileMsg.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblEfileMsg.Visible = False
        Me.lblEfileMsg.Location = New System.Drawing.Point(280, 655)
        Me.lblEfileMsg.Name = "lblEfileMsg"
        Me.lblEfileMsg.Size = New System.Drawing.Size(100, 14)
        Me.lblEfileMsg.TabIndex = 164
        Me.lblEfileMsg.Text = ""
        '
        'lblTaxCount
        '
        Me.lblTaxCount.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblTaxCount.Visible = False
        Me.lblTaxCount.Location = New System.Drawing.Point(390, 655)
        Me.lblTaxCount.Name = "lblTaxCount"
        Me.lblTaxCount.Size = New System.Drawing.Size(100, 14)
        Me.lblTaxCount.TabIndex = 165
        Me.lblTaxCount.Text = ""
        '
        'Panel34
        '
        Me.Panel34.Visible = False
        Me.Panel34.Location = New System.Drawing.Point(4, 655)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(20, 14)
        Me.Panel34.TabIndex = 166
        '
        'IrsForm1099Ruc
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
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.lblClientId)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.lblEfileMsg)
        Me.Controls.Add(Me.lblTaxCount)
        Me.Controls.Add(Me.Panel34)
        Me.Name = "IrsForm1099Ruc"
        Me.Size = New System.Drawing.Size(762, 675)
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
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
