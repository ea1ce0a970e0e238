Partial Class IrsFormW2GUc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSSNMessage = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtFilerName1 = New System.Windows.Forms.TextBox()
        Me.txtFilerName2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAmtReportWinnings = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dptDateWon = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboWagerType = New System.Windows.Forms.ComboBox()
        Me.txtTypeWager = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtAmtFederalTax = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtTransactionName = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtRaceName = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtAmtWagerWinnings = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtCashierNumber = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label24_0 = New System.Windows.Forms.Label()
        Me.Label24_8 = New System.Windows.Forms.Label()
        Me.txtWindowTaxId = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtWindowNumber = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtFirstId = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtSecondId = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtStateName = New System.Windows.Forms.TextBox()
        Me.txtStateId = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtStateWinnings = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtStateTaxWithheld = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtLocalWinnings = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtLocalTaxWithheld = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtLocalName = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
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
        Me.Panel1.Controls.Add(Me.lblInstruction)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lblSSNMessage)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(760, 48)
        Me.Panel1.TabIndex = 0
        '
        'chkIsVoid
        '
        Me.chkIsVoid.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsVoid.Enabled = False
        Me.chkIsVoid.Location = New System.Drawing.Point(6, 4)
        Me.chkIsVoid.Name = "chkIsVoid"
        Me.chkIsVoid.Size = New System.Drawing.Size(60, 16)
        Me.chkIsVoid.TabIndex = 1
        Me.chkIsVoid.Text = "VOID"
        '
        'chkIsCorrected
        '
        Me.chkIsCorrected.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkIsCorrected.Location = New System.Drawing.Point(70, 4)
        Me.chkIsCorrected.Name = "chkIsCorrected"
        Me.chkIsCorrected.Size = New System.Drawing.Size(100, 16)
        Me.chkIsCorrected.TabIndex = 2
        Me.chkIsCorrected.Text = "CORRECTED"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(180, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(215, 16)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Form W-2G Certain Gambling Winnings"
        '
        'lblFormYear
        '
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.Location = New System.Drawing.Point(400, 6)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.Size = New System.Drawing.Size(50, 16)
        Me.lblFormYear.TabIndex = 4
        Me.lblFormYear.Text = "2019"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(460, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "OMB No. 1545-0238"
        '
        'lblInstruction
        '
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblInstruction.Location = New System.Drawing.Point(660, 6)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(95, 16)
        Me.lblInstruction.TabIndex = 6
        Me.lblInstruction.Text = "Instructions"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(6, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(500, 14)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Click the payer's or the winner's boxes to edit them."
        '
        'lblSSNMessage
        '
        Me.lblSSNMessage.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblSSNMessage.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.lblSSNMessage.Location = New System.Drawing.Point(510, 28)
        Me.lblSSNMessage.Name = "lblSSNMessage"
        Me.lblSSNMessage.Size = New System.Drawing.Size(245, 14)
        Me.lblSSNMessage.TabIndex = 8
        Me.lblSSNMessage.Text = ""
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtFilerName1)
        Me.Panel2.Controls.Add(Me.txtFilerName2)
        Me.Panel2.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel2.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel2.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel2.Location = New System.Drawing.Point(0, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(380, 112)
        Me.Panel2.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(2, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(374, 14)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "PAYER'S name, street address, city or town, province or state, country, and ZIP or foreign postal code"
        '
        'txtFilerName1
        '
        Me.txtFilerName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerName1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerName1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerName1.ReadOnly = True
        Me.txtFilerName1.Location = New System.Drawing.Point(4, 18)
        Me.txtFilerName1.Name = "txtFilerName1"
        Me.txtFilerName1.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerName1.TabIndex = 11
        '
        'txtFilerName2
        '
        Me.txtFilerName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerName2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerName2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerName2.ReadOnly = True
        Me.txtFilerName2.Location = New System.Drawing.Point(4, 36)
        Me.txtFilerName2.Name = "txtFilerName2"
        Me.txtFilerName2.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerName2.TabIndex = 12
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(4, 54)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerAddressLine1.TabIndex = 13
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(4, 72)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerAddressLine2.TabIndex = 14
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(4, 90)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerAddressCityStateZip.TabIndex = 15
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.txtAmtReportWinnings)
        Me.Panel3.Location = New System.Drawing.Point(380, 48)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(190, 40)
        Me.Panel3.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 14)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "1"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label6.Location = New System.Drawing.Point(18, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(168, 14)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Reportable winnings"
        '
        'txtAmtReportWinnings
        '
        Me.txtAmtReportWinnings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtReportWinnings.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtReportWinnings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtReportWinnings.Location = New System.Drawing.Point(4, 18)
        Me.txtAmtReportWinnings.Name = "txtAmtReportWinnings"
        Me.txtAmtReportWinnings.Size = New System.Drawing.Size(182, 16)
        Me.txtAmtReportWinnings.TabIndex = 19
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.dptDateWon)
        Me.Panel4.Location = New System.Drawing.Point(570, 48)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(190, 40)
        Me.Panel4.TabIndex = 20
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(2, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 14)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "2"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label9.Location = New System.Drawing.Point(18, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(168, 14)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "Date won (MM/DD/YYYY)"
        '
        'dptDateWon
        '
        Me.dptDateWon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dptDateWon.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.dptDateWon.Location = New System.Drawing.Point(4, 18)
        Me.dptDateWon.Name = "dptDateWon"
        Me.dptDateWon.Size = New System.Drawing.Size(182, 16)
        Me.dptDateWon.TabIndex = 23
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.cboWagerType)
        Me.Panel5.Controls.Add(Me.txtTypeWager)
        Me.Panel5.Location = New System.Drawing.Point(380, 88)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(190, 40)
        Me.Panel5.TabIndex = 24
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(2, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 14)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "3"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label11.Location = New System.Drawing.Point(18, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 14)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Type of wager"
        '
        'cboWagerType
        '
        Me.cboWagerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWagerType.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cboWagerType.FormattingEnabled = True
        Me.cboWagerType.Location = New System.Drawing.Point(4, 16)
        Me.cboWagerType.Name = "cboWagerType"
        Me.cboWagerType.Size = New System.Drawing.Size(182, 21)
        Me.cboWagerType.TabIndex = 27
        '
        'txtTypeWager
        '
        Me.txtTypeWager.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTypeWager.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTypeWager.Visible = False
        Me.txtTypeWager.Location = New System.Drawing.Point(4, 18)
        Me.txtTypeWager.Name = "txtTypeWager"
        Me.txtTypeWager.Size = New System.Drawing.Size(20, 16)
        Me.txtTypeWager.TabIndex = 28
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.txtAmtFederalTax)
        Me.Panel6.Location = New System.Drawing.Point(570, 88)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(190, 40)
        Me.Panel6.TabIndex = 29
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(2, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(14, 14)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "4"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label13.Location = New System.Drawing.Point(18, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(168, 14)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Federal income tax withheld"
        '
        'txtAmtFederalTax
        '
        Me.txtAmtFederalTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtFederalTax.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtFederalTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtFederalTax.Location = New System.Drawing.Point(4, 18)
        Me.txtAmtFederalTax.Name = "txtAmtFederalTax"
        Me.txtAmtFederalTax.Size = New System.Drawing.Size(182, 16)
        Me.txtAmtFederalTax.TabIndex = 32
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.txtTransactionName)
        Me.Panel7.Location = New System.Drawing.Point(380, 128)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(190, 40)
        Me.Panel7.TabIndex = 33
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(2, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 14)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "5"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label15.Location = New System.Drawing.Point(18, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(168, 14)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Transaction"
        '
        'txtTransactionName
        '
        Me.txtTransactionName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTransactionName.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTransactionName.Location = New System.Drawing.Point(4, 18)
        Me.txtTransactionName.Name = "txtTransactionName"
        Me.txtTransactionName.Size = New System.Drawing.Size(182, 16)
        Me.txtTransactionName.TabIndex = 36
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Controls.Add(Me.txtRaceName)
        Me.Panel8.Location = New System.Drawing.Point(570, 128)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(190, 40)
        Me.Panel8.TabIndex = 37
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(2, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(14, 14)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "6"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label17.Location = New System.Drawing.Point(18, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(168, 14)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "Race"
        '
        'txtRaceName
        '
        Me.txtRaceName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRaceName.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRaceName.Location = New System.Drawing.Point(4, 18)
        Me.txtRaceName.Name = "txtRaceName"
        Me.txtRaceName.Size = New System.Drawing.Size(182, 16)
        Me.txtRaceName.TabIndex = 40
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Controls.Add(Me.txtFederalNum)
        Me.Panel9.Controls.Add(Me.txtFilerPhone)
        Me.Panel9.Location = New System.Drawing.Point(0, 160)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(380, 40)
        Me.Panel9.TabIndex = 41
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label18.Location = New System.Drawing.Point(2, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(374, 14)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "PAYER'S federal identification number / telephone number"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFederalNum.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Location = New System.Drawing.Point(4, 18)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.Size = New System.Drawing.Size(180, 16)
        Me.txtFederalNum.TabIndex = 43
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerPhone.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.Location = New System.Drawing.Point(190, 18)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.Size = New System.Drawing.Size(184, 16)
        Me.txtFilerPhone.TabIndex = 44
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label19)
        Me.Panel10.Controls.Add(Me.Label20)
        Me.Panel10.Controls.Add(Me.txtAmtWagerWinnings)
        Me.Panel10.Location = New System.Drawing.Point(380, 168)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(190, 40)
        Me.Panel10.TabIndex = 45
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.Location = New System.Drawing.Point(2, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 14)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "7"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(18, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(168, 14)
        Me.Label20.TabIndex = 47
        Me.Label20.Text = "Winnings from identical wagers"
        '
        'txtAmtWagerWinnings
        '
        Me.txtAmtWagerWinnings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtWagerWinnings.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtWagerWinnings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtWagerWinnings.Location = New System.Drawing.Point(4, 18)
        Me.txtAmtWagerWinnings.Name = "txtAmtWagerWinnings"
        Me.txtAmtWagerWinnings.Size = New System.Drawing.Size(182, 16)
        Me.txtAmtWagerWinnings.TabIndex = 48
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label21)
        Me.Panel11.Controls.Add(Me.Label23)
        Me.Panel11.Controls.Add(Me.txtCashierNumber)
        Me.Panel11.Location = New System.Drawing.Point(570, 168)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(190, 40)
        Me.Panel11.TabIndex = 49
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(2, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 14)
        Me.Label21.TabIndex = 50
        Me.Label21.Text = "8"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label23.Location = New System.Drawing.Point(18, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(168, 14)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "Cashier"
        '
        'txtCashierNumber
        '
        Me.txtCashierNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCashierNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtCashierNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtCashierNumber.Name = "txtCashierNumber"
        Me.txtCashierNumber.Size = New System.Drawing.Size(182, 16)
        Me.txtCashierNumber.TabIndex = 52
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label24)
        Me.Panel12.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel12.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel12.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel12.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel12.Location = New System.Drawing.Point(0, 200)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(380, 40)
        Me.Panel12.TabIndex = 53
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24.Location = New System.Drawing.Point(2, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(374, 14)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "WINNER'S name (first, middle initial, last, suffix)"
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
        Me.txtRecipientNameFirst.TabIndex = 55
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
        Me.txtRecipientNameMiddleInitial.TabIndex = 56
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
        Me.txtRecipientNameLast.TabIndex = 57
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
        Me.txtRecipientNameSuffix.TabIndex = 58
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label24_0)
        Me.Panel13.Controls.Add(Me.Label24_8)
        Me.Panel13.Controls.Add(Me.txtWindowTaxId)
        Me.Panel13.Location = New System.Drawing.Point(380, 208)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(190, 40)
        Me.Panel13.TabIndex = 59
        '
        'Label24_0
        '
        Me.Label24_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_0.Location = New System.Drawing.Point(2, 2)
        Me.Label24_0.Name = "Label24_0"
        Me.Label24_0.Size = New System.Drawing.Size(14, 14)
        Me.Label24_0.TabIndex = 60
        Me.Label24_0.Text = "9"
        '
        'Label24_8
        '
        Me.Label24_8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_8.Location = New System.Drawing.Point(18, 2)
        Me.Label24_8.Name = "Label24_8"
        Me.Label24_8.Size = New System.Drawing.Size(168, 14)
        Me.Label24_8.TabIndex = 61
        Me.Label24_8.Text = "Winner's taxpayer identification no."
        '
        'txtWindowTaxId
        '
        Me.txtWindowTaxId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWindowTaxId.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtWindowTaxId.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtWindowTaxId.ReadOnly = True
        Me.txtWindowTaxId.Location = New System.Drawing.Point(4, 18)
        Me.txtWindowTaxId.Name = "txtWindowTaxId"
        Me.txtWindowTaxId.Size = New System.Drawing.Size(182, 16)
        Me.txtWindowTaxId.TabIndex = 62
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label25)
        Me.Panel14.Controls.Add(Me.Label26)
        Me.Panel14.Controls.Add(Me.txtWindowNumber)
        Me.Panel14.Location = New System.Drawing.Point(570, 208)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(190, 40)
        Me.Panel14.TabIndex = 63
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(2, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 14)
        Me.Label25.TabIndex = 64
        Me.Label25.Text = "10"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label26.Location = New System.Drawing.Point(24, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(162, 14)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "Window"
        '
        'txtWindowNumber
        '
        Me.txtWindowNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWindowNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtWindowNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtWindowNumber.Name = "txtWindowNumber"
        Me.txtWindowNumber.Size = New System.Drawing.Size(182, 16)
        Me.txtWindowNumber.TabIndex = 66
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label27)
        Me.Panel15.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel15.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel15.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel15.Location = New System.Drawing.Point(0, 240)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(380, 76)
        Me.Panel15.TabIndex = 67
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label27.Location = New System.Drawing.Point(2, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(374, 14)
        Me.Label27.TabIndex = 68
        Me.Label27.Text = "Street address (including apt. no.), city or town, province or state, country, and ZIP or foreign postal code"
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
        Me.txtRecipientAddressLine1.TabIndex = 69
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
        Me.txtRecipientAddressLine2.TabIndex = 70
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(4, 54)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(370, 16)
        Me.txtRecipientAddressCityStateZip.TabIndex = 71
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label28)
        Me.Panel16.Controls.Add(Me.Label29)
        Me.Panel16.Controls.Add(Me.txtFirstId)
        Me.Panel16.Location = New System.Drawing.Point(380, 248)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(190, 40)
        Me.Panel16.TabIndex = 72
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(2, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 14)
        Me.Label28.TabIndex = 73
        Me.Label28.Text = "11"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label29.Location = New System.Drawing.Point(24, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(162, 14)
        Me.Label29.TabIndex = 74
        Me.Label29.Text = "First I.D."
        '
        'txtFirstId
        '
        Me.txtFirstId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFirstId.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFirstId.Location = New System.Drawing.Point(4, 18)
        Me.txtFirstId.Name = "txtFirstId"
        Me.txtFirstId.Size = New System.Drawing.Size(182, 16)
        Me.txtFirstId.TabIndex = 75
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label30)
        Me.Panel17.Controls.Add(Me.Label31)
        Me.Panel17.Controls.Add(Me.txtSecondId)
        Me.Panel17.Location = New System.Drawing.Point(570, 248)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(190, 40)
        Me.Panel17.TabIndex = 76
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(2, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 14)
        Me.Label30.TabIndex = 77
        Me.Label30.Text = "12"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label31.Location = New System.Drawing.Point(24, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(162, 14)
        Me.Label31.TabIndex = 78
        Me.Label31.Text = "Second I.D."
        '
        'txtSecondId
        '
        Me.txtSecondId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSecondId.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtSecondId.Location = New System.Drawing.Point(4, 18)
        Me.txtSecondId.Name = "txtSecondId"
        Me.txtSecondId.Size = New System.Drawing.Size(182, 16)
        Me.txtSecondId.TabIndex = 79
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label32)
        Me.Panel18.Controls.Add(Me.Label33)
        Me.Panel18.Controls.Add(Me.txtStateName)
        Me.Panel18.Controls.Add(Me.txtStateId)
        Me.Panel18.Location = New System.Drawing.Point(380, 288)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(380, 40)
        Me.Panel18.TabIndex = 80
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(20, 14)
        Me.Label32.TabIndex = 81
        Me.Label32.Text = "13"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label33.Location = New System.Drawing.Point(24, 2)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(352, 14)
        Me.Label33.TabIndex = 82
        Me.Label33.Text = "State / Payer's state identification no."
        '
        'txtStateName
        '
        Me.txtStateName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateName.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateName.Location = New System.Drawing.Point(4, 18)
        Me.txtStateName.Name = "txtStateName"
        Me.txtStateName.Size = New System.Drawing.Size(40, 16)
        Me.txtStateName.TabIndex = 83
        '
        'txtStateId
        '
        Me.txtStateId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateId.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateId.Location = New System.Drawing.Point(48, 18)
        Me.txtStateId.Name = "txtStateId"
        Me.txtStateId.Size = New System.Drawing.Size(326, 16)
        Me.txtStateId.TabIndex = 84
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label34)
        Me.Panel19.Controls.Add(Me.Label35)
        Me.Panel19.Controls.Add(Me.txtStateWinnings)
        Me.Panel19.Location = New System.Drawing.Point(0, 328)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(190, 40)
        Me.Panel19.TabIndex = 85
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.Location = New System.Drawing.Point(2, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 14)
        Me.Label34.TabIndex = 86
        Me.Label34.Text = "14"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label35.Location = New System.Drawing.Point(24, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(162, 14)
        Me.Label35.TabIndex = 87
        Me.Label35.Text = "State winnings"
        '
        'txtStateWinnings
        '
        Me.txtStateWinnings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateWinnings.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateWinnings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateWinnings.Location = New System.Drawing.Point(4, 18)
        Me.txtStateWinnings.Name = "txtStateWinnings"
        Me.txtStateWinnings.Size = New System.Drawing.Size(182, 16)
        Me.txtStateWinnings.TabIndex = 88
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label36)
        Me.Panel20.Controls.Add(Me.Label37)
        Me.Panel20.Controls.Add(Me.txtStateTaxWithheld)
        Me.Panel20.Location = New System.Drawing.Point(190, 328)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(190, 40)
        Me.Panel20.TabIndex = 89
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.Location = New System.Drawing.Point(2, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(20, 14)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "15"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label37.Location = New System.Drawing.Point(24, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(162, 14)
        Me.Label37.TabIndex = 91
        Me.Label37.Text = "State income tax withheld"
        '
        'txtStateTaxWithheld
        '
        Me.txtStateTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateTaxWithheld.Location = New System.Drawing.Point(4, 18)
        Me.txtStateTaxWithheld.Name = "txtStateTaxWithheld"
        Me.txtStateTaxWithheld.Size = New System.Drawing.Size(182, 16)
        Me.txtStateTaxWithheld.TabIndex = 92
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label38)
        Me.Panel21.Controls.Add(Me.Label39)
        Me.Panel21.Controls.Add(Me.txtLocalWinnings)
        Me.Panel21.Location = New System.Drawing.Point(380, 328)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(190, 40)
        Me.Panel21.TabIndex = 93
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.Location = New System.Drawing.Point(2, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 14)
        Me.Label38.TabIndex = 94
        Me.Label38.Text = "16"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(24, 2)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(162, 14)
        Me.Label39.TabIndex = 95
        Me.Label39.Text = "Local winnings"
        '
        'txtLocalWinnings
        '
        Me.txtLocalWinnings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalWinnings.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalWinnings.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLocalWinnings.Location = New System.Drawing.Point(4, 18)
        Me.txtLocalWinnings.Name = "txtLocalWinnings"
        Me.txtLocalWinnings.Size = New System.Drawing.Size(182, 16)
        Me.txtLocalWinnings.TabIndex = 96
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label40)
        Me.Panel22.Controls.Add(Me.Label41)
        Me.Panel22.Controls.Add(Me.txtLocalTaxWithheld)
        Me.Panel22.Location = New System.Drawing.Point(570, 328)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(190, 40)
        Me.Panel22.TabIndex = 97
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.Location = New System.Drawing.Point(2, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(20, 14)
        Me.Label40.TabIndex = 98
        Me.Label40.Text = "17"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label41.Location = New System.Drawing.Point(24, 2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(162, 14)
        Me.Label41.TabIndex = 99
        Me.Label41.Text = "Local income tax withheld"
        '
        'txtLocalTaxWithheld
        '
        Me.txtLocalTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLocalTaxWithheld.Location = New System.Drawing.Point(4, 18)
        Me.txtLocalTaxWithheld.Name = "txtLocalTaxWithheld"
        Me.txtLocalTaxWithheld.Size = New System.Drawing.Size(182, 16)
        Me.txtLocalTaxWithheld.TabIndex = 100
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label42)
        Me.Panel24.Controls.Add(Me.Label43)
        Me.Panel24.Controls.Add(Me.txtLocalName)
        Me.Panel24.Location = New System.Drawing.Point(0, 368)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(380, 40)
        Me.Panel24.TabIndex = 101
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(2, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(20, 14)
        Me.Label42.TabIndex = 102
        Me.Label42.Text = "18"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label43.Location = New System.Drawing.Point(24, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(352, 14)
        Me.Label43.TabIndex = 103
        Me.Label43.Text = "Name of locality"
        '
        'txtLocalName
        '
        Me.txtLocalName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalName.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalName.Location = New System.Drawing.Point(4, 18)
        Me.txtLocalName.Name = "txtLocalName"
        Me.txtLocalName.Size = New System.Drawing.Size(372, 16)
        Me.txtLocalName.TabIndex = 104
        '
        'Label44
        '
        Me.Label44.Visible = False
        Me.Label44.Location = New System.Drawing.Point(0, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(1, 1)
        Me.Label44.TabIndex = 105
        '
        'Label45
        '
        Me.Label45.Visible = False
        Me.Label45.Location = New System.Drawing.Point(0, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(1, 1)
        Me.Label45.TabIndex = 106
        '
        'Label46
        '
        Me.Label46.Visible = False
        Me.Label46.Location = New System.Drawing.Point(0, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(1, 1)
        Me.Label46.TabIndex = 107
        '
        'Label47
        '
        Me.Label47.Visible = False
        Me.Label47.Location = New System.Drawing.Point(0, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(1, 1)
        Me.Label47.TabIndex = 108
        '
        'Label48
        '
        Me.Label48.Visible = False
        Me.Label48.Location = New System.Drawing.Point(0, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(1, 1)
        Me.Label48.TabIndex = 109
        '
        'Label49
        '
        Me.Label49.Visible = False
        Me.Label49.Location = New System.Drawing.Point(0, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(1, 1)
        Me.Label49.TabIndex = 110
        '
        'Label50
        '
        Me.Label50.Visible = False
        Me.Label50.Location = New System.Drawing.Point(0, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(1, 1)
        Me.Label50.TabIndex = 111
        '
        'Label51
        '
        Me.Label51.Visible = False
        Me.Label51.Location = New System.Drawing.Point(0, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(1, 1)
        Me.Label51.TabIndex = 112
        '
        'Label52
        '
        Me.Label52.Visible = False
        Me.Label52.Location = New System.Drawing.Point(0, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(1, 1)
        Me.Label52.TabIndex = 113
        '
        'Label53
        '
        Me.Label53.Visible = False
        Me.Label53.Location = New System.Drawing.Point(0, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(1, 1)
        Me.Label53.TabIndex = 114
        '
        'Label54
        '
        Me.Label54.Visible = False
        Me.Label54.Location = New System.Drawing.Point(0, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(1, 1)
        Me.Label54.TabIndex = 115
        '
        'Label55
        '
        Me.Label55.Visible = False
        Me.Label55.Location = New System.Drawing.Point(0, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(1, 1)
        Me.Label55.TabIndex = 116
        '
        'Label56
        '
        Me.Label56.Visible = False
        Me.Label56.Location = New System.Drawing.Point(0, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(1, 1)
        Me.Label56.TabIndex = 117
        '
        'Label57
        '
        Me.Label57.Visible = False
        Me.Label57.Location = New System.Drawing.Point(0, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(1, 1)
        Me.Label57.TabIndex = 118
        '
        'Label58
        '
        Me.Label58.Visible = False
        Me.Label58.Location = New System.Drawing.Point(0, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(1, 1)
        Me.Label58.TabIndex = 119
        '
        'Label59
        '
        Me.Label59.Visible = False
        Me.Label59.Location = New System.Drawing.Point(0, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(1, 1)
        Me.Label59.TabIndex = 120
        '
        'IrsFormW2GUc
        '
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
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Name = "IrsFormW2GUc"
        Me.Size = New System.Drawing.Size(762, 470)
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
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
