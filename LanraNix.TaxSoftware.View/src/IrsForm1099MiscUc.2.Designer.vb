Partial Class IrsForm1099MiscUc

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
        Me.components = New System.ComponentModel.Container()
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
        Me.txtFilerEntityName1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtRents = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtRoyalties = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtFilerFederalTaxId = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtRecipientTaxId = New System.Windows.Forms.TextBox()
        Me.chkIsSsnRecipient = New System.Windows.Forms.CheckBox()
        Me.lblSSNMessage = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtOtherIncome = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtFederalTaxWithheld = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label24_0 = New System.Windows.Forms.Label()
        Me.Label24_1 = New System.Windows.Forms.Label()
        Me.txtFishingBoatProceeds = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label24_2 = New System.Windows.Forms.Label()
        Me.Label24_3 = New System.Windows.Forms.Label()
        Me.Label24_4 = New System.Windows.Forms.Label()
        Me.txtPmtMedicalAndHealthCare = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label24_5 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label24_6 = New System.Windows.Forms.Label()
        Me.Label24_7 = New System.Windows.Forms.Label()
        Me.Label24_8 = New System.Windows.Forms.Label()
        Me.txtNonEmployeeCompensation = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label24_9 = New System.Windows.Forms.Label()
        Me.Label24_10 = New System.Windows.Forms.Label()
        Me.Label24_11 = New System.Windows.Forms.Label()
        Me.txtPmtSubstituteInLieuOfDivOrInt = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label24_12 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateCountryPostalCode = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label24_13 = New System.Windows.Forms.Label()
        Me.Label24_14 = New System.Windows.Forms.Label()
        Me.chkHasPayerMadeDirectSalesGt5000 = New System.Windows.Forms.CheckBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label24_15 = New System.Windows.Forms.Label()
        Me.Label24_16 = New System.Windows.Forms.Label()
        Me.Label24_17 = New System.Windows.Forms.Label()
        Me.txtCropInsuranceProceeds = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.chkIsFatcaFilingRequirement = New System.Windows.Forms.CheckBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.chkIsSecondTaxIdNotice = New System.Windows.Forms.CheckBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtPmtExcessGoldenParachute = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtPmtGrossProceedsToAttorney = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtSection409ADeferrals = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtSection409AIncome = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtStateCode1 = New System.Windows.Forms.TextBox()
        Me.txtStateId1 = New System.Windows.Forms.TextBox()
        Me.txtStateCode2 = New System.Windows.Forms.TextBox()
        Me.txtStateId2 = New System.Windows.Forms.TextBox()
        Me.PnlVertical1 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtStateIncome1 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtStateIncome2 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lbId = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.lblEfileMsg = New System.Windows.Forms.Label()
        Me.lblTaxCount = New System.Windows.Forms.Label()
        Me.txtForeign = New System.Windows.Forms.TextBox()
        Me.txtPossession = New System.Windows.Forms.TextBox()
        Me.PnlVertical2 = New System.Windows.Forms.Panel()
        Me.PnlVertical3 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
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
        Me.PnlVertical1.SuspendLayout()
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
        Me.Label1.Text = "Form 1099-MISC"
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
        Me.Label2.Text = "Miscellaneous Income"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(600, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 28)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "OMB No. 1545-0115"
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
        Me.Panel2.Controls.Add(Me.txtFilerEntityName1)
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
        'txtFilerEntityName1
        '
        Me.txtFilerEntityName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerEntityName1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerEntityName1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerEntityName1.ReadOnly = True
        Me.txtFilerEntityName1.Location = New System.Drawing.Point(4, 30)
        Me.txtFilerEntityName1.Name = "txtFilerEntityName1"
        Me.txtFilerEntityName1.Size = New System.Drawing.Size(372, 18)
        Me.txtFilerEntityName1.TabIndex = 11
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
        Me.Panel3.Controls.Add(Me.txtRents)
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
        Me.Label7.Text = "Rents"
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
        'txtRents
        '
        Me.txtRents.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRents.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRents.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRents.Location = New System.Drawing.Point(14, 17)
        Me.txtRents.Name = "txtRents"
        Me.txtRents.Size = New System.Drawing.Size(172, 18)
        Me.txtRents.TabIndex = 20
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.txtRoyalties)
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
        Me.Label10.Text = "Royalties"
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
        'txtRoyalties
        '
        Me.txtRoyalties.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRoyalties.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRoyalties.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtRoyalties.Location = New System.Drawing.Point(14, 17)
        Me.txtRoyalties.Name = "txtRoyalties"
        Me.txtRoyalties.Size = New System.Drawing.Size(172, 18)
        Me.txtRoyalties.TabIndex = 25
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.txtFilerFederalTaxId)
        Me.Panel5.Location = New System.Drawing.Point(0, 180)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(190, 59)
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
        'txtFilerFederalTaxId
        '
        Me.txtFilerFederalTaxId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerFederalTaxId.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerFederalTaxId.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerFederalTaxId.ReadOnly = True
        Me.txtFilerFederalTaxId.Location = New System.Drawing.Point(4, 17)
        Me.txtFilerFederalTaxId.Name = "txtFilerFederalTaxId"
        Me.txtFilerFederalTaxId.Size = New System.Drawing.Size(182, 18)
        Me.txtFilerFederalTaxId.TabIndex = 28
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.txtRecipientTaxId)
        Me.Panel6.Controls.Add(Me.chkIsSsnRecipient)
        Me.Panel6.Controls.Add(Me.lblSSNMessage)
        Me.Panel6.Location = New System.Drawing.Point(190, 180)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(190, 59)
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
        'txtRecipientTaxId
        '
        Me.txtRecipientTaxId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientTaxId.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientTaxId.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientTaxId.ReadOnly = True
        Me.txtRecipientTaxId.Location = New System.Drawing.Point(4, 17)
        Me.txtRecipientTaxId.Name = "txtRecipientTaxId"
        Me.txtRecipientTaxId.Size = New System.Drawing.Size(182, 18)
        Me.txtRecipientTaxId.TabIndex = 31
        '
        'chkIsSsnRecipient
        '
        Me.chkIsSsnRecipient.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsSsnRecipient.Location = New System.Drawing.Point(4, 37)
        Me.chkIsSsnRecipient.Name = "chkIsSsnRecipient"
        Me.chkIsSsnRecipient.Size = New System.Drawing.Size(50, 18)
        Me.chkIsSsnRecipient.TabIndex = 32
        Me.chkIsSsnRecipient.Text = "SSN"
        '
        'lblSSNMessage
        '
        Me.lblSSNMessage.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblSSNMessage.Location = New System.Drawing.Point(57, 39)
        Me.lblSSNMessage.Name = "lblSSNMessage"
        Me.lblSSNMessage.Size = New System.Drawing.Size(129, 14)
        Me.lblSSNMessage.TabIndex = 33
        Me.lblSSNMessage.Text = "Recipient's TIN is an SSN"
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.txtOtherIncome)
        Me.Panel7.Location = New System.Drawing.Point(380, 180)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(190, 59)
        Me.Panel7.TabIndex = 34
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(2, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 14)
        Me.Label14.TabIndex = 35
        Me.Label14.Text = "3"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label15.Location = New System.Drawing.Point(26, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 14)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "Other income"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label16.Location = New System.Drawing.Point(4, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(10, 14)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "$"
        '
        'txtOtherIncome
        '
        Me.txtOtherIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherIncome.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtherIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtOtherIncome.Location = New System.Drawing.Point(14, 17)
        Me.txtOtherIncome.Name = "txtOtherIncome"
        Me.txtOtherIncome.Size = New System.Drawing.Size(172, 18)
        Me.txtOtherIncome.TabIndex = 38
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Controls.Add(Me.Label18)
        Me.Panel8.Controls.Add(Me.Label20)
        Me.Panel8.Controls.Add(Me.txtFederalTaxWithheld)
        Me.Panel8.Location = New System.Drawing.Point(570, 180)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(190, 59)
        Me.Panel8.TabIndex = 39
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(2, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 14)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "4"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label18.Location = New System.Drawing.Point(26, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(160, 14)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Federal income tax withheld"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(4, 19)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(10, 14)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "$"
        '
        'txtFederalTaxWithheld
        '
        Me.txtFederalTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFederalTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFederalTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFederalTaxWithheld.Location = New System.Drawing.Point(14, 17)
        Me.txtFederalTaxWithheld.Name = "txtFederalTaxWithheld"
        Me.txtFederalTaxWithheld.Size = New System.Drawing.Size(172, 18)
        Me.txtFederalTaxWithheld.TabIndex = 43
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label21)
        Me.Panel9.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel9.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel9.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel9.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel9.Controls.Add(Me.Label23)
        Me.Panel9.Controls.Add(Me.txtCompanyName)
        Me.Panel9.Location = New System.Drawing.Point(0, 239)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(380, 59)
        Me.Panel9.TabIndex = 44
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label21.Location = New System.Drawing.Point(2, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(374, 14)
        Me.Label21.TabIndex = 45
        Me.Label21.Text = "RECIPIENT'S name (first, middle initial, last, suffix)"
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
        Me.txtRecipientNameFirst.TabIndex = 46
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
        Me.txtRecipientNameMiddleInitial.TabIndex = 47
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
        Me.txtRecipientNameLast.TabIndex = 48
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
        Me.txtRecipientNameSuffix.TabIndex = 49
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label23.Location = New System.Drawing.Point(4, 39)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(50, 14)
        Me.Label23.TabIndex = 50
        Me.Label23.Text = "Company"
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
        Me.txtCompanyName.TabIndex = 51
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label24)
        Me.Panel10.Controls.Add(Me.Label24_0)
        Me.Panel10.Controls.Add(Me.Label24_1)
        Me.Panel10.Controls.Add(Me.txtFishingBoatProceeds)
        Me.Panel10.Location = New System.Drawing.Point(380, 239)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(190, 59)
        Me.Panel10.TabIndex = 52
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(2, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 14)
        Me.Label24.TabIndex = 53
        Me.Label24.Text = "5"
        '
        'Label24_0
        '
        Me.Label24_0.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_0.Location = New System.Drawing.Point(26, 2)
        Me.Label24_0.Name = "Label24_0"
        Me.Label24_0.Size = New System.Drawing.Size(160, 14)
        Me.Label24_0.TabIndex = 54
        Me.Label24_0.Text = "Fishing boat proceeds"
        '
        'Label24_1
        '
        Me.Label24_1.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_1.Location = New System.Drawing.Point(4, 19)
        Me.Label24_1.Name = "Label24_1"
        Me.Label24_1.Size = New System.Drawing.Size(10, 14)
        Me.Label24_1.TabIndex = 55
        Me.Label24_1.Text = "$"
        '
        'txtFishingBoatProceeds
        '
        Me.txtFishingBoatProceeds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFishingBoatProceeds.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFishingBoatProceeds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFishingBoatProceeds.Location = New System.Drawing.Point(14, 17)
        Me.txtFishingBoatProceeds.Name = "txtFishingBoatProceeds"
        Me.txtFishingBoatProceeds.Size = New System.Drawing.Size(172, 18)
        Me.txtFishingBoatProceeds.TabIndex = 56
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label24_2)
        Me.Panel11.Controls.Add(Me.Label24_3)
        Me.Panel11.Controls.Add(Me.Label24_4)
        Me.Panel11.Controls.Add(Me.txtPmtMedicalAndHealthCare)
        Me.Panel11.Location = New System.Drawing.Point(570, 239)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(190, 59)
        Me.Panel11.TabIndex = 57
        '
        'Label24_2
        '
        Me.Label24_2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_2.Location = New System.Drawing.Point(2, 2)
        Me.Label24_2.Name = "Label24_2"
        Me.Label24_2.Size = New System.Drawing.Size(24, 14)
        Me.Label24_2.TabIndex = 58
        Me.Label24_2.Text = "6"
        '
        'Label24_3
        '
        Me.Label24_3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_3.Location = New System.Drawing.Point(26, 2)
        Me.Label24_3.Name = "Label24_3"
        Me.Label24_3.Size = New System.Drawing.Size(160, 14)
        Me.Label24_3.TabIndex = 59
        Me.Label24_3.Text = "Medical and health care payments"
        '
        'Label24_4
        '
        Me.Label24_4.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_4.Location = New System.Drawing.Point(4, 19)
        Me.Label24_4.Name = "Label24_4"
        Me.Label24_4.Size = New System.Drawing.Size(10, 14)
        Me.Label24_4.TabIndex = 60
        Me.Label24_4.Text = "$"
        '
        'txtPmtMedicalAndHealthCare
        '
        Me.txtPmtMedicalAndHealthCare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPmtMedicalAndHealthCare.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPmtMedicalAndHealthCare.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPmtMedicalAndHealthCare.Location = New System.Drawing.Point(14, 17)
        Me.txtPmtMedicalAndHealthCare.Name = "txtPmtMedicalAndHealthCare"
        Me.txtPmtMedicalAndHealthCare.Size = New System.Drawing.Size(172, 18)
        Me.txtPmtMedicalAndHealthCare.TabIndex = 61
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label24_5)
        Me.Panel12.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel12.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel12.Location = New System.Drawing.Point(0, 298)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(380, 59)
        Me.Panel12.TabIndex = 62
        '
        'Label24_5
        '
        Me.Label24_5.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_5.Location = New System.Drawing.Point(2, 2)
        Me.Label24_5.Name = "Label24_5"
        Me.Label24_5.Size = New System.Drawing.Size(374, 14)
        Me.Label24_5.TabIndex = 63
        Me.Label24_5.Text = "Street address (including apt. no.)"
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
        Me.txtRecipientAddressLine1.TabIndex = 64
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
        Me.txtRecipientAddressLine2.TabIndex = 65
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label24_6)
        Me.Panel13.Controls.Add(Me.Label24_7)
        Me.Panel13.Controls.Add(Me.Label24_8)
        Me.Panel13.Controls.Add(Me.txtNonEmployeeCompensation)
        Me.Panel13.Location = New System.Drawing.Point(380, 298)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(190, 59)
        Me.Panel13.TabIndex = 66
        '
        'Label24_6
        '
        Me.Label24_6.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_6.Location = New System.Drawing.Point(2, 2)
        Me.Label24_6.Name = "Label24_6"
        Me.Label24_6.Size = New System.Drawing.Size(24, 14)
        Me.Label24_6.TabIndex = 67
        Me.Label24_6.Text = "7"
        '
        'Label24_7
        '
        Me.Label24_7.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_7.Location = New System.Drawing.Point(26, 2)
        Me.Label24_7.Name = "Label24_7"
        Me.Label24_7.Size = New System.Drawing.Size(160, 14)
        Me.Label24_7.TabIndex = 68
        Me.Label24_7.Text = "Nonemployee compensation"
        '
        'Label24_8
        '
        Me.Label24_8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_8.Location = New System.Drawing.Point(4, 19)
        Me.Label24_8.Name = "Label24_8"
        Me.Label24_8.Size = New System.Drawing.Size(10, 14)
        Me.Label24_8.TabIndex = 69
        Me.Label24_8.Text = "$"
        '
        'txtNonEmployeeCompensation
        '
        Me.txtNonEmployeeCompensation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNonEmployeeCompensation.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtNonEmployeeCompensation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNonEmployeeCompensation.Location = New System.Drawing.Point(14, 17)
        Me.txtNonEmployeeCompensation.Name = "txtNonEmployeeCompensation"
        Me.txtNonEmployeeCompensation.Size = New System.Drawing.Size(172, 18)
        Me.txtNonEmployeeCompensation.TabIndex = 70
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label24_9)
        Me.Panel14.Controls.Add(Me.Label24_10)
        Me.Panel14.Controls.Add(Me.Label24_11)
        Me.Panel14.Controls.Add(Me.txtPmtSubstituteInLieuOfDivOrInt)
        Me.Panel14.Location = New System.Drawing.Point(570, 298)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(190, 59)
        Me.Panel14.TabIndex = 71
        '
        'Label24_9
        '
        Me.Label24_9.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_9.Location = New System.Drawing.Point(2, 2)
        Me.Label24_9.Name = "Label24_9"
        Me.Label24_9.Size = New System.Drawing.Size(24, 14)
        Me.Label24_9.TabIndex = 72
        Me.Label24_9.Text = "8"
        '
        'Label24_10
        '
        Me.Label24_10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_10.Location = New System.Drawing.Point(26, 2)
        Me.Label24_10.Name = "Label24_10"
        Me.Label24_10.Size = New System.Drawing.Size(160, 27)
        Me.Label24_10.TabIndex = 73
        Me.Label24_10.Text = "Substitute payments in lieu of dividends or interest"
        '
        'Label24_11
        '
        Me.Label24_11.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_11.Location = New System.Drawing.Point(4, 32)
        Me.Label24_11.Name = "Label24_11"
        Me.Label24_11.Size = New System.Drawing.Size(10, 14)
        Me.Label24_11.TabIndex = 74
        Me.Label24_11.Text = "$"
        '
        'txtPmtSubstituteInLieuOfDivOrInt
        '
        Me.txtPmtSubstituteInLieuOfDivOrInt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPmtSubstituteInLieuOfDivOrInt.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPmtSubstituteInLieuOfDivOrInt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPmtSubstituteInLieuOfDivOrInt.Location = New System.Drawing.Point(14, 30)
        Me.txtPmtSubstituteInLieuOfDivOrInt.Name = "txtPmtSubstituteInLieuOfDivOrInt"
        Me.txtPmtSubstituteInLieuOfDivOrInt.Size = New System.Drawing.Size(172, 18)
        Me.txtPmtSubstituteInLieuOfDivOrInt.TabIndex = 75
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label24_12)
        Me.Panel15.Controls.Add(Me.txtRecipientAddressCityStateCountryPostalCode)
        Me.Panel15.Location = New System.Drawing.Point(0, 357)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(380, 65)
        Me.Panel15.TabIndex = 76
        '
        'Label24_12
        '
        Me.Label24_12.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_12.Location = New System.Drawing.Point(2, 2)
        Me.Label24_12.Name = "Label24_12"
        Me.Label24_12.Size = New System.Drawing.Size(374, 14)
        Me.Label24_12.TabIndex = 77
        Me.Label24_12.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressCityStateCountryPostalCode
        '
        Me.txtRecipientAddressCityStateCountryPostalCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressCityStateCountryPostalCode.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientAddressCityStateCountryPostalCode.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressCityStateCountryPostalCode.ReadOnly = True
        Me.txtRecipientAddressCityStateCountryPostalCode.Location = New System.Drawing.Point(4, 17)
        Me.txtRecipientAddressCityStateCountryPostalCode.Name = "txtRecipientAddressCityStateCountryPostalCode"
        Me.txtRecipientAddressCityStateCountryPostalCode.Size = New System.Drawing.Size(372, 18)
        Me.txtRecipientAddressCityStateCountryPostalCode.TabIndex = 78
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label24_13)
        Me.Panel16.Controls.Add(Me.Label24_14)
        Me.Panel16.Controls.Add(Me.chkHasPayerMadeDirectSalesGt5000)
        Me.Panel16.Location = New System.Drawing.Point(380, 357)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(190, 65)
        Me.Panel16.TabIndex = 79
        '
        'Label24_13
        '
        Me.Label24_13.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_13.Location = New System.Drawing.Point(2, 2)
        Me.Label24_13.Name = "Label24_13"
        Me.Label24_13.Size = New System.Drawing.Size(24, 14)
        Me.Label24_13.TabIndex = 80
        Me.Label24_13.Text = "9"
        '
        'Label24_14
        '
        Me.Label24_14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_14.Location = New System.Drawing.Point(26, 2)
        Me.Label24_14.Name = "Label24_14"
        Me.Label24_14.Size = New System.Drawing.Size(160, 40)
        Me.Label24_14.TabIndex = 81
        Me.Label24_14.Text = "Payer made direct sales of $5,000 or more of consumer products to a buyer (recipient) for resale"
        '
        'chkHasPayerMadeDirectSalesGt5000
        '
        Me.chkHasPayerMadeDirectSalesGt5000.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkHasPayerMadeDirectSalesGt5000.Location = New System.Drawing.Point(4, 43)
        Me.chkHasPayerMadeDirectSalesGt5000.Name = "chkHasPayerMadeDirectSalesGt5000"
        Me.chkHasPayerMadeDirectSalesGt5000.Size = New System.Drawing.Size(182, 18)
        Me.chkHasPayerMadeDirectSalesGt5000.TabIndex = 82
        Me.chkHasPayerMadeDirectSalesGt5000.Text = "Direct sales"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label24_15)
        Me.Panel17.Controls.Add(Me.Label24_16)
        Me.Panel17.Controls.Add(Me.Label24_17)
        Me.Panel17.Controls.Add(Me.txtCropInsuranceProceeds)
        Me.Panel17.Location = New System.Drawing.Point(570, 357)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(190, 65)
        Me.Panel17.TabIndex = 83
        '
        'Label24_15
        '
        Me.Label24_15.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_15.Location = New System.Drawing.Point(2, 2)
        Me.Label24_15.Name = "Label24_15"
        Me.Label24_15.Size = New System.Drawing.Size(24, 14)
        Me.Label24_15.TabIndex = 84
        Me.Label24_15.Text = "10"
        '
        'Label24_16
        '
        Me.Label24_16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_16.Location = New System.Drawing.Point(26, 2)
        Me.Label24_16.Name = "Label24_16"
        Me.Label24_16.Size = New System.Drawing.Size(160, 14)
        Me.Label24_16.TabIndex = 85
        Me.Label24_16.Text = "Crop insurance proceeds"
        '
        'Label24_17
        '
        Me.Label24_17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_17.Location = New System.Drawing.Point(4, 19)
        Me.Label24_17.Name = "Label24_17"
        Me.Label24_17.Size = New System.Drawing.Size(10, 14)
        Me.Label24_17.TabIndex = 86
        Me.Label24_17.Text = "$"
        '
        'txtCropInsuranceProceeds
        '
        Me.txtCropInsuranceProceeds.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCropInsuranceProceeds.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCropInsuranceProceeds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCropInsuranceProceeds.Location = New System.Drawing.Point(14, 17)
        Me.txtCropInsuranceProceeds.Name = "txtCropInsuranceProceeds"
        Me.txtCropInsuranceProceeds.Size = New System.Drawing.Size(172, 18)
        Me.txtCropInsuranceProceeds.TabIndex = 87
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label25)
        Me.Panel18.Controls.Add(Me.txtAccountNumber)
        Me.Panel18.Location = New System.Drawing.Point(0, 422)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(380, 39)
        Me.Panel18.TabIndex = 88
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label25.Location = New System.Drawing.Point(2, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(374, 14)
        Me.Label25.TabIndex = 89
        Me.Label25.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAccountNumber.Location = New System.Drawing.Point(4, 17)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(372, 18)
        Me.txtAccountNumber.TabIndex = 90
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label26)
        Me.Panel19.Controls.Add(Me.chkIsFatcaFilingRequirement)
        Me.Panel19.Location = New System.Drawing.Point(380, 422)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(190, 39)
        Me.Panel19.TabIndex = 91
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label26.Location = New System.Drawing.Point(2, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(184, 14)
        Me.Label26.TabIndex = 92
        Me.Label26.Text = "FATCA filing requirement"
        '
        'chkIsFatcaFilingRequirement
        '
        Me.chkIsFatcaFilingRequirement.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsFatcaFilingRequirement.Location = New System.Drawing.Point(4, 17)
        Me.chkIsFatcaFilingRequirement.Name = "chkIsFatcaFilingRequirement"
        Me.chkIsFatcaFilingRequirement.Size = New System.Drawing.Size(182, 18)
        Me.chkIsFatcaFilingRequirement.TabIndex = 93
        Me.chkIsFatcaFilingRequirement.Text = "FATCA"
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label27)
        Me.Panel20.Controls.Add(Me.chkIsSecondTaxIdNotice)
        Me.Panel20.Location = New System.Drawing.Point(570, 422)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(190, 39)
        Me.Panel20.TabIndex = 94
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label27.Location = New System.Drawing.Point(2, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(184, 14)
        Me.Label27.TabIndex = 95
        Me.Label27.Text = "2nd TIN not."
        '
        'chkIsSecondTaxIdNotice
        '
        Me.chkIsSecondTaxIdNotice.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsSecondTaxIdNotice.Location = New System.Drawing.Point(4, 17)
        Me.chkIsSecondTaxIdNotice.Name = "chkIsSecondTaxIdNotice"
        Me.chkIsSecondTaxIdNotice.Size = New System.Drawing.Size(182, 18)
        Me.chkIsSecondTaxIdNotice.TabIndex = 96
        Me.chkIsSecondTaxIdNotice.Text = "2nd TIN not."
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label28)
        Me.Panel21.Controls.Add(Me.Label29)
        Me.Panel21.Controls.Add(Me.Label30)
        Me.Panel21.Controls.Add(Me.txtPmtExcessGoldenParachute)
        Me.Panel21.Location = New System.Drawing.Point(0, 461)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(190, 52)
        Me.Panel21.TabIndex = 97
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(2, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 14)
        Me.Label28.TabIndex = 98
        Me.Label28.Text = "13"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label29.Location = New System.Drawing.Point(26, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(160, 14)
        Me.Label29.TabIndex = 99
        Me.Label29.Text = "Excess golden parachute payments"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label30.Location = New System.Drawing.Point(4, 19)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(10, 14)
        Me.Label30.TabIndex = 100
        Me.Label30.Text = "$"
        '
        'txtPmtExcessGoldenParachute
        '
        Me.txtPmtExcessGoldenParachute.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPmtExcessGoldenParachute.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPmtExcessGoldenParachute.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPmtExcessGoldenParachute.Location = New System.Drawing.Point(14, 17)
        Me.txtPmtExcessGoldenParachute.Name = "txtPmtExcessGoldenParachute"
        Me.txtPmtExcessGoldenParachute.Size = New System.Drawing.Size(172, 18)
        Me.txtPmtExcessGoldenParachute.TabIndex = 101
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label31)
        Me.Panel22.Controls.Add(Me.Label32)
        Me.Panel22.Controls.Add(Me.Label33)
        Me.Panel22.Controls.Add(Me.txtPmtGrossProceedsToAttorney)
        Me.Panel22.Location = New System.Drawing.Point(190, 461)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(190, 52)
        Me.Panel22.TabIndex = 102
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.Location = New System.Drawing.Point(2, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 14)
        Me.Label31.TabIndex = 103
        Me.Label31.Text = "14"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label32.Location = New System.Drawing.Point(26, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(160, 27)
        Me.Label32.TabIndex = 104
        Me.Label32.Text = "Gross proceeds paid to an attorney"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label33.Location = New System.Drawing.Point(4, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 14)
        Me.Label33.TabIndex = 105
        Me.Label33.Text = "$"
        '
        'txtPmtGrossProceedsToAttorney
        '
        Me.txtPmtGrossProceedsToAttorney.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPmtGrossProceedsToAttorney.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPmtGrossProceedsToAttorney.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPmtGrossProceedsToAttorney.Location = New System.Drawing.Point(14, 30)
        Me.txtPmtGrossProceedsToAttorney.Name = "txtPmtGrossProceedsToAttorney"
        Me.txtPmtGrossProceedsToAttorney.Size = New System.Drawing.Size(172, 18)
        Me.txtPmtGrossProceedsToAttorney.TabIndex = 106
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label34)
        Me.Panel23.Controls.Add(Me.Label35)
        Me.Panel23.Controls.Add(Me.Label37)
        Me.Panel23.Controls.Add(Me.txtSection409ADeferrals)
        Me.Panel23.Location = New System.Drawing.Point(380, 461)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(190, 52)
        Me.Panel23.TabIndex = 107
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.Location = New System.Drawing.Point(2, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 14)
        Me.Label34.TabIndex = 108
        Me.Label34.Text = "15a"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label35.Location = New System.Drawing.Point(26, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(160, 14)
        Me.Label35.TabIndex = 109
        Me.Label35.Text = "Section 409A deferrals"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label37.Location = New System.Drawing.Point(4, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(10, 14)
        Me.Label37.TabIndex = 110
        Me.Label37.Text = "$"
        '
        'txtSection409ADeferrals
        '
        Me.txtSection409ADeferrals.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSection409ADeferrals.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtSection409ADeferrals.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSection409ADeferrals.Location = New System.Drawing.Point(14, 17)
        Me.txtSection409ADeferrals.Name = "txtSection409ADeferrals"
        Me.txtSection409ADeferrals.Size = New System.Drawing.Size(172, 18)
        Me.txtSection409ADeferrals.TabIndex = 111
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label38)
        Me.Panel24.Controls.Add(Me.Label39)
        Me.Panel24.Controls.Add(Me.Label40)
        Me.Panel24.Controls.Add(Me.txtSection409AIncome)
        Me.Panel24.Location = New System.Drawing.Point(570, 461)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(190, 52)
        Me.Panel24.TabIndex = 112
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.Location = New System.Drawing.Point(2, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(24, 14)
        Me.Label38.TabIndex = 113
        Me.Label38.Text = "15b"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(26, 2)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(160, 14)
        Me.Label39.TabIndex = 114
        Me.Label39.Text = "Section 409A income"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label40.Location = New System.Drawing.Point(4, 19)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(10, 14)
        Me.Label40.TabIndex = 115
        Me.Label40.Text = "$"
        '
        'txtSection409AIncome
        '
        Me.txtSection409AIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSection409AIncome.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtSection409AIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSection409AIncome.Location = New System.Drawing.Point(14, 17)
        Me.txtSection409AIncome.Name = "txtSection409AIncome"
        Me.txtSection409AIncome.Size = New System.Drawing.Size(172, 18)
        Me.txtSection409AIncome.TabIndex = 116
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label41)
        Me.Panel25.Controls.Add(Me.Label42)
        Me.Panel25.Controls.Add(Me.Label43)
        Me.Panel25.Controls.Add(Me.txtStateTaxWithheld1)
        Me.Panel25.Controls.Add(Me.Label44)
        Me.Panel25.Controls.Add(Me.txtStateTaxWithheld2)
        Me.Panel25.Location = New System.Drawing.Point(0, 513)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(190, 59)
        Me.Panel25.TabIndex = 117
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label41.Location = New System.Drawing.Point(2, 2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 14)
        Me.Label41.TabIndex = 118
        Me.Label41.Text = "16"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label42.Location = New System.Drawing.Point(26, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(160, 14)
        Me.Label42.TabIndex = 119
        Me.Label42.Text = "State tax withheld"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label43.Location = New System.Drawing.Point(4, 19)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(10, 14)
        Me.Label43.TabIndex = 120
        Me.Label43.Text = "$"
        '
        'txtStateTaxWithheld1
        '
        Me.txtStateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateTaxWithheld1.Location = New System.Drawing.Point(14, 17)
        Me.txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        Me.txtStateTaxWithheld1.Size = New System.Drawing.Size(172, 18)
        Me.txtStateTaxWithheld1.TabIndex = 121
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label44.Location = New System.Drawing.Point(4, 39)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(10, 14)
        Me.Label44.TabIndex = 122
        Me.Label44.Text = "$"
        '
        'txtStateTaxWithheld2
        '
        Me.txtStateTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateTaxWithheld2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateTaxWithheld2.Location = New System.Drawing.Point(14, 37)
        Me.txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        Me.txtStateTaxWithheld2.Size = New System.Drawing.Size(172, 18)
        Me.txtStateTaxWithheld2.TabIndex = 123
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Label45)
        Me.Panel26.Controls.Add(Me.Label46)
        Me.Panel26.Controls.Add(Me.txtStateCode1)
        Me.Panel26.Controls.Add(Me.txtStateId1)
        Me.Panel26.Controls.Add(Me.txtStateCode2)
        Me.Panel26.Controls.Add(Me.txtStateId2)
        Me.Panel26.Location = New System.Drawing.Point(190, 513)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(380, 59)
        Me.Panel26.TabIndex = 124
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label45.Location = New System.Drawing.Point(2, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(24, 14)
        Me.Label45.TabIndex = 125
        Me.Label45.Text = "17"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label46.Location = New System.Drawing.Point(26, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(350, 14)
        Me.Label46.TabIndex = 126
        Me.Label46.Text = "State/Payer's state no."
        '
        'txtStateCode1
        '
        Me.txtStateCode1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateCode1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateCode1.Location = New System.Drawing.Point(4, 17)
        Me.txtStateCode1.Name = "txtStateCode1"
        Me.txtStateCode1.Size = New System.Drawing.Size(92, 18)
        Me.txtStateCode1.TabIndex = 127
        '
        'txtStateId1
        '
        Me.txtStateId1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateId1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateId1.Location = New System.Drawing.Point(99, 17)
        Me.txtStateId1.Name = "txtStateId1"
        Me.txtStateId1.Size = New System.Drawing.Size(276, 18)
        Me.txtStateId1.TabIndex = 128
        '
        'txtStateCode2
        '
        Me.txtStateCode2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateCode2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateCode2.Location = New System.Drawing.Point(4, 37)
        Me.txtStateCode2.Name = "txtStateCode2"
        Me.txtStateCode2.Size = New System.Drawing.Size(92, 18)
        Me.txtStateCode2.TabIndex = 129
        '
        'txtStateId2
        '
        Me.txtStateId2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateId2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateId2.Location = New System.Drawing.Point(99, 37)
        Me.txtStateId2.Name = "txtStateId2"
        Me.txtStateId2.Size = New System.Drawing.Size(276, 18)
        Me.txtStateId2.TabIndex = 130
        '
        'PnlVertical1
        '
        Me.PnlVertical1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlVertical1.Controls.Add(Me.Label47)
        Me.PnlVertical1.Controls.Add(Me.Label48)
        Me.PnlVertical1.Controls.Add(Me.Label49)
        Me.PnlVertical1.Controls.Add(Me.txtStateIncome1)
        Me.PnlVertical1.Controls.Add(Me.Label50)
        Me.PnlVertical1.Controls.Add(Me.txtStateIncome2)
        Me.PnlVertical1.Location = New System.Drawing.Point(570, 513)
        Me.PnlVertical1.Name = "PnlVertical1"
        Me.PnlVertical1.Size = New System.Drawing.Size(190, 59)
        Me.PnlVertical1.TabIndex = 131
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label47.Location = New System.Drawing.Point(2, 2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(24, 14)
        Me.Label47.TabIndex = 132
        Me.Label47.Text = "18"
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label48.Location = New System.Drawing.Point(26, 2)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(160, 14)
        Me.Label48.TabIndex = 133
        Me.Label48.Text = "State income"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label49.Location = New System.Drawing.Point(4, 19)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(10, 14)
        Me.Label49.TabIndex = 134
        Me.Label49.Text = "$"
        '
        'txtStateIncome1
        '
        Me.txtStateIncome1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIncome1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateIncome1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateIncome1.Location = New System.Drawing.Point(14, 17)
        Me.txtStateIncome1.Name = "txtStateIncome1"
        Me.txtStateIncome1.Size = New System.Drawing.Size(172, 18)
        Me.txtStateIncome1.TabIndex = 135
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label50.Location = New System.Drawing.Point(4, 39)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(10, 14)
        Me.Label50.TabIndex = 136
        Me.Label50.Text = "$"
        '
        'txtStateIncome2
        '
        Me.txtStateIncome2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIncome2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateIncome2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateIncome2.Location = New System.Drawing.Point(14, 37)
        Me.txtStateIncome2.Name = "txtStateIncome2"
        Me.txtStateIncome2.Size = New System.Drawing.Size(172, 18)
        Me.txtStateIncome2.TabIndex = 137
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label51.Location = New System.Drawing.Point(4, 576)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(372, 14)
        Me.Label51.TabIndex = 138
        Me.Label51.Text = "Copy A"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label52.Location = New System.Drawing.Point(4, 591)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(372, 14)
        Me.Label52.TabIndex = 139
        Me.Label52.Text = "For Internal Revenue Service Center"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label53.Location = New System.Drawing.Point(4, 606)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(372, 14)
        Me.Label53.TabIndex = 140
        Me.Label53.Text = "File with Form 1096."
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label54.Location = New System.Drawing.Point(4, 621)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(372, 14)
        Me.Label54.TabIndex = 141
        Me.Label54.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label55.Location = New System.Drawing.Point(4, 636)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(372, 14)
        Me.Label55.TabIndex = 142
        Me.Label55.Text = "current General Instructions for Certain Information Returns."
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label57.Location = New System.Drawing.Point(384, 576)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(372, 14)
        Me.Label57.TabIndex = 143
        Me.Label57.Text = "Form 1099-MISC"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label58.Location = New System.Drawing.Point(384, 591)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(372, 14)
        Me.Label58.TabIndex = 144
        Me.Label58.Text = "Miscellaneous Income"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label59.Location = New System.Drawing.Point(384, 606)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(372, 14)
        Me.Label59.TabIndex = 145
        Me.Label59.Text = "www.irs.gov/Form1099MISC"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label60.Location = New System.Drawing.Point(384, 621)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(372, 14)
        Me.Label60.TabIndex = 146
        Me.Label60.Text = "Department of the Treasury - Internal Revenue Service"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label61.Location = New System.Drawing.Point(384, 636)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(372, 14)
        Me.Label61.TabIndex = 147
        Me.Label61.Text = "Do Not Cut or Separate Forms on This Page"
        '
        'lbId
        '
        Me.lbId.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lbId.Visible = False
        Me.lbId.Location = New System.Drawing.Point(4, 651)
        Me.lbId.Name = "lbId"
        Me.lbId.Size = New System.Drawing.Size(60, 14)
        Me.lbId.TabIndex = 148
        Me.lbId.Text = ""
        '
        'lblClientId
        '
        Me.lblClientId.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblClientId.Visible = False
        Me.lblClientId.Location = New System.Drawing.Point(70, 651)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(60, 14)
        Me.lblClientId.TabIndex = 149
        Me.lblClientId.Text = ""
        '
        'lblEfileMsg
        '
        Me.lblEfileMsg.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblEfileMsg.Visible = False
        Me.lblEfileMsg.Location = New System.Drawing.Point(140, 651)
        Me.lblEfileMsg.Name = "lblEfileMsg"
        Me.lblEfileMsg.Size = New System.Drawing.Size(100, 14)
        Me.lblEfileMsg.TabIndex = 150
        Me.lblEfileMsg.Text = ""
        '
        'lblTaxCount
        '
        Me.lblTaxCount.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblTaxCount.Visible = False
        Me.lblTaxCount.Location = New System.Drawing.Point(250, 651)
        Me.lblTaxCount.Name = "lblTaxCount"
        Me.lblTaxCount.Size = New System.Drawing.Size(100, 14)
        Me.lblTaxCount.TabIndex = 151
        Me.lblTaxCount.Text = ""
        '
        'txtForeign
        '
        Me.txtForeign.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtForeign.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtForeign.Visible = False
        Me.txtForeign.Location = New System.Drawing.Point(360, 651)
        Me.txtForeign.Name = "txtForeign"
        Me.txtForeign.Size = New System.Drawing.Size(80, 18)
        Me.txtForeign.TabIndex = 152
        '
        'txtPossession
        '
        Me.txtPossession.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPossession.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPossession.Visible = False
        Me.txtPossession.Location = New System.Drawing.Point(450, 651)
        Me.txtPossession.Name = "txtPossession"
        Me.txtPossession.Size = New System.Drawing.Size(80, 18)
        Me.txtPossession.TabIndex = 153
        '
        'PnlVertical2
        '
        Me.PnlVertical2.Visible = False
        Me.PnlVertical2.Location = New System.Drawing.Point(4, 651)
        Me.PnlVertical2.Name = "PnlVertical2"
        Me.PnlVertical2.Size = New System.Drawing.Size(20, 14)
        Me.PnlVertical2.TabIndex = 154
        '
        'PnlVertical3
        '
        Me.PnlVertical3.Visible = False
        Me.PnlVertical3.Location = New System.Drawing.Point(4, 651)
        Me.PnlVertical3.Name = "PnlVertical3"
        Me.PnlVertical3.Size = New System.Drawing.Size(20, 14)
        Me.PnlVertical3.TabIndex = 155
        '
        'IrsForm1099MiscUc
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
        Me.Controls.Add(Me.PnlVertical1)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.lbId)
        Me.Controls.Add(Me.lblClientId)
        Me.Controls.Add(Me.lblEfileMsg)
        Me.Controls.Add(Me.lblTaxCount)
        Me.Controls.Add(Me.txtForeign)
        Me.Controls.Add(Me.txtPossession)
        Me.Controls.Add(Me.PnlVertical2)
        Me.Controls.Add(Me.PnlVertical3)
        Me.Name = "IrsForm1099MiscUc"
        Me.Size = New System.Drawing.Size(762, 671)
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
        Me.PnlVertical1.ResumeLayout(False)
        Me.PnlVertical1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
