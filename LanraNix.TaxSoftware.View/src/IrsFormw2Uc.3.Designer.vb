Partial Class IrsFormw2Uc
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cbIsVoid = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.lbCMBNo = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSSNMessage = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtRecipientSSN = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFilerEIN = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtWages = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtFedIncomeTWH = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtSSWages = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtSSTWH = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtMedicareWagesTips = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtMedicareTWH = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtSSTips = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtAllocatedTips = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label24_0 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtControlNumber = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtVerificationCode = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtDependentCareBenefits = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtNonqualifiedPlans = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cbbCodeA = New System.Windows.Forms.ComboBox()
        Me.txtAmtA = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbIsStatutoryEmployee = New System.Windows.Forms.CheckBox()
        Me.cbIsRetirementPlan = New System.Windows.Forms.CheckBox()
        Me.cbIsThirdPartySickPay = New System.Windows.Forms.CheckBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cbbCodeB = New System.Windows.Forms.ComboBox()
        Me.txtAmtB = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cbbCodeC = New System.Windows.Forms.ComboBox()
        Me.txtAmtC = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtOtherLine1 = New System.Windows.Forms.TextBox()
        Me.txtOtherAmt1 = New System.Windows.Forms.TextBox()
        Me.txtOtherLine2 = New System.Windows.Forms.TextBox()
        Me.txtOtherAmt2 = New System.Windows.Forms.TextBox()
        Me.txtOtherLine3 = New System.Windows.Forms.TextBox()
        Me.txtOtherAmt3 = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cbbCodeD = New System.Windows.Forms.ComboBox()
        Me.txtAmtD = New System.Windows.Forms.TextBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtStateCode1 = New System.Windows.Forms.TextBox()
        Me.txtStateId1 = New System.Windows.Forms.TextBox()
        Me.txtStateCode2 = New System.Windows.Forms.TextBox()
        Me.txtStateId2 = New System.Windows.Forms.TextBox()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtStateWages1 = New System.Windows.Forms.TextBox()
        Me.txtStateWages2 = New System.Windows.Forms.TextBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtStateIncomeTax1 = New System.Windows.Forms.TextBox()
        Me.txtStateIncomeTax2 = New System.Windows.Forms.TextBox()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtLocalWages1 = New System.Windows.Forms.TextBox()
        Me.txtLocalWages2 = New System.Windows.Forms.TextBox()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtLocalIncomeTax1 = New System.Windows.Forms.TextBox()
        Me.txtLocalIncomeTax2 = New System.Windows.Forms.TextBox()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtLocalityName1 = New System.Windows.Forms.TextBox()
        Me.txtLocalityName2 = New System.Windows.Forms.TextBox()
        Me.lblTaxCount = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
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
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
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
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cbIsVoid)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblFormYear)
        Me.Panel1.Controls.Add(Me.lbCMBNo)
        Me.Panel1.Controls.Add(Me.lblInstruction)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblSSNMessage)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(760, 48)
        Me.Panel1.TabIndex = 0
        '
        'cbIsVoid
        '
        Me.cbIsVoid.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsVoid.Enabled = False
        Me.cbIsVoid.Location = New System.Drawing.Point(6, 4)
        Me.cbIsVoid.Name = "cbIsVoid"
        Me.cbIsVoid.Size = New System.Drawing.Size(60, 16)
        Me.cbIsVoid.TabIndex = 1
        Me.cbIsVoid.Text = "VOID"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(80, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Form W-2 Wage and Tax Statement"
        '
        'lblFormYear
        '
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.Location = New System.Drawing.Point(312, 6)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.Size = New System.Drawing.Size(50, 16)
        Me.lblFormYear.TabIndex = 3
        Me.lblFormYear.Text = "2019"
        '
        'lbCMBNo
        '
        Me.lbCMBNo.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lbCMBNo.Location = New System.Drawing.Point(370, 6)
        Me.lbCMBNo.Name = "lbCMBNo"
        Me.lbCMBNo.Size = New System.Drawing.Size(130, 16)
        Me.lbCMBNo.TabIndex = 4
        Me.lbCMBNo.Text = "OMB No. 1545-0008"
        '
        'lblInstruction
        '
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblInstruction.Location = New System.Drawing.Point(660, 6)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(95, 16)
        Me.lblInstruction.TabIndex = 5
        Me.lblInstruction.Text = "Instructions"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(6, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(500, 14)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Click the employer's or the employee's boxes to edit them."
        '
        'lblSSNMessage
        '
        Me.lblSSNMessage.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblSSNMessage.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.lblSSNMessage.Location = New System.Drawing.Point(510, 28)
        Me.lblSSNMessage.Name = "lblSSNMessage"
        Me.lblSSNMessage.Size = New System.Drawing.Size(245, 14)
        Me.lblSSNMessage.TabIndex = 7
        Me.lblSSNMessage.Text = ""
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtRecipientSSN)
        Me.Panel2.Location = New System.Drawing.Point(0, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(190, 40)
        Me.Panel2.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(2, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "a"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(18, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 14)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Employee's social security number"
        '
        'txtRecipientSSN
        '
        Me.txtRecipientSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientSSN.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientSSN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtRecipientSSN.ReadOnly = True
        Me.txtRecipientSSN.Location = New System.Drawing.Point(4, 18)
        Me.txtRecipientSSN.Name = "txtRecipientSSN"
        Me.txtRecipientSSN.Size = New System.Drawing.Size(182, 16)
        Me.txtRecipientSSN.TabIndex = 11
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.txtFilerEIN)
        Me.Panel3.Location = New System.Drawing.Point(190, 48)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(190, 40)
        Me.Panel3.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 14)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "b"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label6.Location = New System.Drawing.Point(18, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(168, 14)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Employer identification number (EIN)"
        '
        'txtFilerEIN
        '
        Me.txtFilerEIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerEIN.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerEIN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerEIN.ReadOnly = True
        Me.txtFilerEIN.Location = New System.Drawing.Point(4, 18)
        Me.txtFilerEIN.Name = "txtFilerEIN"
        Me.txtFilerEIN.Size = New System.Drawing.Size(182, 16)
        Me.txtFilerEIN.TabIndex = 15
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.txtWages)
        Me.Panel4.Location = New System.Drawing.Point(380, 48)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(190, 40)
        Me.Panel4.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(2, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 14)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "1"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label8.Location = New System.Drawing.Point(18, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 14)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Wages, tips, other compensation"
        '
        'txtWages
        '
        Me.txtWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWages.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtWages.Location = New System.Drawing.Point(4, 18)
        Me.txtWages.Name = "txtWages"
        Me.txtWages.Size = New System.Drawing.Size(182, 16)
        Me.txtWages.TabIndex = 19
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.txtFedIncomeTWH)
        Me.Panel5.Location = New System.Drawing.Point(570, 48)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(190, 40)
        Me.Panel5.TabIndex = 20
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(2, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 14)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "2"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label10.Location = New System.Drawing.Point(18, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(168, 14)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Federal income tax withheld"
        '
        'txtFedIncomeTWH
        '
        Me.txtFedIncomeTWH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFedIncomeTWH.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFedIncomeTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFedIncomeTWH.Location = New System.Drawing.Point(4, 18)
        Me.txtFedIncomeTWH.Name = "txtFedIncomeTWH"
        Me.txtFedIncomeTWH.Size = New System.Drawing.Size(182, 16)
        Me.txtFedIncomeTWH.TabIndex = 23
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.txtFilerName)
        Me.Panel6.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel6.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel6.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel6.Controls.Add(Me.txtFilerPhone)
        Me.Panel6.Location = New System.Drawing.Point(0, 88)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(380, 120)
        Me.Panel6.TabIndex = 24
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(2, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 14)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "c"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label12.Location = New System.Drawing.Point(18, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(358, 14)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Employer's name, address, and ZIP code, and telephone no."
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
        Me.txtFilerName.TabIndex = 27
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
        Me.txtFilerAddressLine1.TabIndex = 28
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
        Me.txtFilerAddressLine2.TabIndex = 29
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
        Me.txtFilerAddressCityStateZip.TabIndex = 30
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
        Me.txtFilerPhone.TabIndex = 31
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.txtSSWages)
        Me.Panel7.Location = New System.Drawing.Point(380, 88)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(190, 40)
        Me.Panel7.TabIndex = 32
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(2, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 14)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "3"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label14.Location = New System.Drawing.Point(18, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(168, 14)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Social security wages"
        '
        'txtSSWages
        '
        Me.txtSSWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSSWages.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtSSWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSSWages.Location = New System.Drawing.Point(4, 18)
        Me.txtSSWages.Name = "txtSSWages"
        Me.txtSSWages.Size = New System.Drawing.Size(182, 16)
        Me.txtSSWages.TabIndex = 35
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Controls.Add(Me.txtSSTWH)
        Me.Panel8.Location = New System.Drawing.Point(570, 88)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(190, 40)
        Me.Panel8.TabIndex = 36
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(2, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 14)
        Me.Label15.TabIndex = 37
        Me.Label15.Text = "4"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label16.Location = New System.Drawing.Point(18, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(168, 14)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "Social security tax withheld"
        '
        'txtSSTWH
        '
        Me.txtSSTWH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSSTWH.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtSSTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSSTWH.Location = New System.Drawing.Point(4, 18)
        Me.txtSSTWH.Name = "txtSSTWH"
        Me.txtSSTWH.Size = New System.Drawing.Size(182, 16)
        Me.txtSSTWH.TabIndex = 39
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label17)
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Controls.Add(Me.txtMedicareWagesTips)
        Me.Panel9.Location = New System.Drawing.Point(380, 128)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(190, 40)
        Me.Panel9.TabIndex = 40
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(2, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(14, 14)
        Me.Label17.TabIndex = 41
        Me.Label17.Text = "5"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label18.Location = New System.Drawing.Point(18, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(168, 14)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "Medicare wages and tips"
        '
        'txtMedicareWagesTips
        '
        Me.txtMedicareWagesTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMedicareWagesTips.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMedicareWagesTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMedicareWagesTips.Location = New System.Drawing.Point(4, 18)
        Me.txtMedicareWagesTips.Name = "txtMedicareWagesTips"
        Me.txtMedicareWagesTips.Size = New System.Drawing.Size(182, 16)
        Me.txtMedicareWagesTips.TabIndex = 43
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label19)
        Me.Panel10.Controls.Add(Me.Label20)
        Me.Panel10.Controls.Add(Me.txtMedicareTWH)
        Me.Panel10.Location = New System.Drawing.Point(570, 128)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(190, 40)
        Me.Panel10.TabIndex = 44
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.Location = New System.Drawing.Point(2, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 14)
        Me.Label19.TabIndex = 45
        Me.Label19.Text = "6"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(18, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(168, 14)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "Medicare tax withheld"
        '
        'txtMedicareTWH
        '
        Me.txtMedicareTWH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMedicareTWH.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMedicareTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMedicareTWH.Location = New System.Drawing.Point(4, 18)
        Me.txtMedicareTWH.Name = "txtMedicareTWH"
        Me.txtMedicareTWH.Size = New System.Drawing.Size(182, 16)
        Me.txtMedicareTWH.TabIndex = 47
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label21)
        Me.Panel11.Controls.Add(Me.Label22)
        Me.Panel11.Controls.Add(Me.txtSSTips)
        Me.Panel11.Location = New System.Drawing.Point(380, 168)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(190, 40)
        Me.Panel11.TabIndex = 48
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(2, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 14)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "7"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label22.Location = New System.Drawing.Point(18, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(168, 14)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "Social security tips"
        '
        'txtSSTips
        '
        Me.txtSSTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSSTips.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtSSTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSSTips.Location = New System.Drawing.Point(4, 18)
        Me.txtSSTips.Name = "txtSSTips"
        Me.txtSSTips.Size = New System.Drawing.Size(182, 16)
        Me.txtSSTips.TabIndex = 51
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label23)
        Me.Panel12.Controls.Add(Me.Label24)
        Me.Panel12.Controls.Add(Me.txtAllocatedTips)
        Me.Panel12.Location = New System.Drawing.Point(570, 168)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(190, 40)
        Me.Panel12.TabIndex = 52
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.Location = New System.Drawing.Point(2, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 14)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "8"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24.Location = New System.Drawing.Point(18, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(168, 14)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "Allocated tips"
        '
        'txtAllocatedTips
        '
        Me.txtAllocatedTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAllocatedTips.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAllocatedTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAllocatedTips.Location = New System.Drawing.Point(4, 18)
        Me.txtAllocatedTips.Name = "txtAllocatedTips"
        Me.txtAllocatedTips.Size = New System.Drawing.Size(182, 16)
        Me.txtAllocatedTips.TabIndex = 55
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label24_0)
        Me.Panel13.Controls.Add(Me.Label25)
        Me.Panel13.Controls.Add(Me.txtControlNumber)
        Me.Panel13.Location = New System.Drawing.Point(0, 208)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(380, 40)
        Me.Panel13.TabIndex = 56
        '
        'Label24_0
        '
        Me.Label24_0.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label24_0.Location = New System.Drawing.Point(2, 2)
        Me.Label24_0.Name = "Label24_0"
        Me.Label24_0.Size = New System.Drawing.Size(14, 14)
        Me.Label24_0.TabIndex = 57
        Me.Label24_0.Text = "d"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label25.Location = New System.Drawing.Point(18, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(358, 14)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "Control number"
        '
        'txtControlNumber
        '
        Me.txtControlNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtControlNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtControlNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtControlNumber.Name = "txtControlNumber"
        Me.txtControlNumber.Size = New System.Drawing.Size(372, 16)
        Me.txtControlNumber.TabIndex = 59
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label26)
        Me.Panel14.Controls.Add(Me.Label27)
        Me.Panel14.Controls.Add(Me.txtVerificationCode)
        Me.Panel14.Location = New System.Drawing.Point(380, 208)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(190, 40)
        Me.Panel14.TabIndex = 60
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.Location = New System.Drawing.Point(2, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 14)
        Me.Label26.TabIndex = 61
        Me.Label26.Text = "9"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label27.Location = New System.Drawing.Point(18, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(168, 14)
        Me.Label27.TabIndex = 62
        Me.Label27.Text = "Verification code"
        '
        'txtVerificationCode
        '
        Me.txtVerificationCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVerificationCode.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtVerificationCode.Location = New System.Drawing.Point(4, 18)
        Me.txtVerificationCode.Name = "txtVerificationCode"
        Me.txtVerificationCode.Size = New System.Drawing.Size(182, 16)
        Me.txtVerificationCode.TabIndex = 63
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label28)
        Me.Panel15.Controls.Add(Me.Label29)
        Me.Panel15.Controls.Add(Me.txtDependentCareBenefits)
        Me.Panel15.Location = New System.Drawing.Point(570, 208)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(190, 40)
        Me.Panel15.TabIndex = 64
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(2, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 14)
        Me.Label28.TabIndex = 65
        Me.Label28.Text = "10"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label29.Location = New System.Drawing.Point(24, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(162, 14)
        Me.Label29.TabIndex = 66
        Me.Label29.Text = "Dependent care benefits"
        '
        'txtDependentCareBenefits
        '
        Me.txtDependentCareBenefits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDependentCareBenefits.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtDependentCareBenefits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDependentCareBenefits.Location = New System.Drawing.Point(4, 18)
        Me.txtDependentCareBenefits.Name = "txtDependentCareBenefits"
        Me.txtDependentCareBenefits.Size = New System.Drawing.Size(182, 16)
        Me.txtDependentCareBenefits.TabIndex = 67
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label30)
        Me.Panel16.Controls.Add(Me.Label31)
        Me.Panel16.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel16.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel16.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel16.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel16.Location = New System.Drawing.Point(0, 248)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(380, 40)
        Me.Panel16.TabIndex = 68
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(2, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 14)
        Me.Label30.TabIndex = 69
        Me.Label30.Text = "e"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label31.Location = New System.Drawing.Point(18, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(358, 14)
        Me.Label31.TabIndex = 70
        Me.Label31.Text = "Employee's first name and initial, last name, suffix"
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
        Me.txtRecipientNameFirst.TabIndex = 71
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
        Me.txtRecipientNameMiddleInitial.TabIndex = 72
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
        Me.txtRecipientNameLast.TabIndex = 73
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
        Me.txtRecipientNameSuffix.TabIndex = 74
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label32)
        Me.Panel17.Controls.Add(Me.Label33)
        Me.Panel17.Controls.Add(Me.txtNonqualifiedPlans)
        Me.Panel17.Location = New System.Drawing.Point(380, 248)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(190, 40)
        Me.Panel17.TabIndex = 75
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(20, 14)
        Me.Label32.TabIndex = 76
        Me.Label32.Text = "11"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label33.Location = New System.Drawing.Point(24, 2)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(162, 14)
        Me.Label33.TabIndex = 77
        Me.Label33.Text = "Nonqualified plans"
        '
        'txtNonqualifiedPlans
        '
        Me.txtNonqualifiedPlans.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNonqualifiedPlans.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtNonqualifiedPlans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNonqualifiedPlans.Location = New System.Drawing.Point(4, 18)
        Me.txtNonqualifiedPlans.Name = "txtNonqualifiedPlans"
        Me.txtNonqualifiedPlans.Size = New System.Drawing.Size(182, 16)
        Me.txtNonqualifiedPlans.TabIndex = 78
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label34)
        Me.Panel18.Controls.Add(Me.Label35)
        Me.Panel18.Controls.Add(Me.cbbCodeA)
        Me.Panel18.Controls.Add(Me.txtAmtA)
        Me.Panel18.Location = New System.Drawing.Point(570, 248)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(190, 40)
        Me.Panel18.TabIndex = 79
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.Location = New System.Drawing.Point(2, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(26, 14)
        Me.Label34.TabIndex = 80
        Me.Label34.Text = "12a"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label35.Location = New System.Drawing.Point(30, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(156, 14)
        Me.Label35.TabIndex = 81
        Me.Label35.Text = "Code and amount (see instructions)"
        '
        'cbbCodeA
        '
        Me.cbbCodeA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbCodeA.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cbbCodeA.FormattingEnabled = True
        Me.cbbCodeA.Location = New System.Drawing.Point(4, 16)
        Me.cbbCodeA.Name = "cbbCodeA"
        Me.cbbCodeA.Size = New System.Drawing.Size(60, 21)
        Me.cbbCodeA.TabIndex = 82
        '
        'txtAmtA
        '
        Me.txtAmtA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtA.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtA.Location = New System.Drawing.Point(68, 18)
        Me.txtAmtA.Name = "txtAmtA"
        Me.txtAmtA.Size = New System.Drawing.Size(118, 16)
        Me.txtAmtA.TabIndex = 83
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label36)
        Me.Panel19.Controls.Add(Me.Label37)
        Me.Panel19.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel19.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel19.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel19.Location = New System.Drawing.Point(0, 288)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(380, 80)
        Me.Panel19.TabIndex = 84
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.Location = New System.Drawing.Point(2, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(14, 14)
        Me.Label36.TabIndex = 85
        Me.Label36.Text = "f"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label37.Location = New System.Drawing.Point(18, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(358, 14)
        Me.Label37.TabIndex = 86
        Me.Label37.Text = "Employee's address and ZIP code"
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
        Me.txtRecipientAddressLine1.TabIndex = 87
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
        Me.txtRecipientAddressLine2.TabIndex = 88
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
        Me.txtRecipientAddressCityStateZip.TabIndex = 89
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label38)
        Me.Panel20.Controls.Add(Me.Label39)
        Me.Panel20.Controls.Add(Me.FlowLayoutPanel1)
        Me.Panel20.Location = New System.Drawing.Point(380, 288)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(190, 80)
        Me.Panel20.TabIndex = 90
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.Location = New System.Drawing.Point(2, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 14)
        Me.Label38.TabIndex = 91
        Me.Label38.Text = "13"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(24, 2)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(162, 14)
        Me.Label39.TabIndex = 92
        Me.Label39.Text = "Statutory employee, retirement plan, third-party sick pay"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Controls.Add(Me.cbIsStatutoryEmployee)
        Me.FlowLayoutPanel1.Controls.Add(Me.cbIsRetirementPlan)
        Me.FlowLayoutPanel1.Controls.Add(Me.cbIsThirdPartySickPay)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(4, 18)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(182, 58)
        Me.FlowLayoutPanel1.TabIndex = 93
        '
        'cbIsStatutoryEmployee
        '
        Me.cbIsStatutoryEmployee.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsStatutoryEmployee.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.cbIsStatutoryEmployee.Location = New System.Drawing.Point(0, 0)
        Me.cbIsStatutoryEmployee.Name = "cbIsStatutoryEmployee"
        Me.cbIsStatutoryEmployee.Size = New System.Drawing.Size(170, 16)
        Me.cbIsStatutoryEmployee.TabIndex = 94
        Me.cbIsStatutoryEmployee.Text = "Statutory employee"
        '
        'cbIsRetirementPlan
        '
        Me.cbIsRetirementPlan.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsRetirementPlan.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.cbIsRetirementPlan.Location = New System.Drawing.Point(0, 0)
        Me.cbIsRetirementPlan.Name = "cbIsRetirementPlan"
        Me.cbIsRetirementPlan.Size = New System.Drawing.Size(170, 16)
        Me.cbIsRetirementPlan.TabIndex = 95
        Me.cbIsRetirementPlan.Text = "Retirement plan"
        '
        'cbIsThirdPartySickPay
        '
        Me.cbIsThirdPartySickPay.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsThirdPartySickPay.Margin = New System.Windows.Forms.Padding(3, 0, 3, 2)
        Me.cbIsThirdPartySickPay.Location = New System.Drawing.Point(0, 0)
        Me.cbIsThirdPartySickPay.Name = "cbIsThirdPartySickPay"
        Me.cbIsThirdPartySickPay.Size = New System.Drawing.Size(170, 16)
        Me.cbIsThirdPartySickPay.TabIndex = 96
        Me.cbIsThirdPartySickPay.Text = "Third-party sick pay"
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label40)
        Me.Panel21.Controls.Add(Me.Label41)
        Me.Panel21.Controls.Add(Me.cbbCodeB)
        Me.Panel21.Controls.Add(Me.txtAmtB)
        Me.Panel21.Location = New System.Drawing.Point(570, 288)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(190, 40)
        Me.Panel21.TabIndex = 97
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.Location = New System.Drawing.Point(2, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(26, 14)
        Me.Label40.TabIndex = 98
        Me.Label40.Text = "12b"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label41.Location = New System.Drawing.Point(30, 2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(156, 14)
        Me.Label41.TabIndex = 99
        Me.Label41.Text = "Code and amount (see instructions)"
        '
        'cbbCodeB
        '
        Me.cbbCodeB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbCodeB.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cbbCodeB.FormattingEnabled = True
        Me.cbbCodeB.Location = New System.Drawing.Point(4, 16)
        Me.cbbCodeB.Name = "cbbCodeB"
        Me.cbbCodeB.Size = New System.Drawing.Size(60, 21)
        Me.cbbCodeB.TabIndex = 100
        '
        'txtAmtB
        '
        Me.txtAmtB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtB.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtB.Location = New System.Drawing.Point(68, 18)
        Me.txtAmtB.Name = "txtAmtB"
        Me.txtAmtB.Size = New System.Drawing.Size(118, 16)
        Me.txtAmtB.TabIndex = 101
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label42)
        Me.Panel22.Controls.Add(Me.Label43)
        Me.Panel22.Controls.Add(Me.cbbCodeC)
        Me.Panel22.Controls.Add(Me.txtAmtC)
        Me.Panel22.Location = New System.Drawing.Point(570, 328)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(190, 40)
        Me.Panel22.TabIndex = 102
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(2, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(26, 14)
        Me.Label42.TabIndex = 103
        Me.Label42.Text = "12c"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label43.Location = New System.Drawing.Point(30, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(156, 14)
        Me.Label43.TabIndex = 104
        Me.Label43.Text = "Code and amount (see instructions)"
        '
        'cbbCodeC
        '
        Me.cbbCodeC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbCodeC.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cbbCodeC.FormattingEnabled = True
        Me.cbbCodeC.Location = New System.Drawing.Point(4, 16)
        Me.cbbCodeC.Name = "cbbCodeC"
        Me.cbbCodeC.Size = New System.Drawing.Size(60, 21)
        Me.cbbCodeC.TabIndex = 105
        '
        'txtAmtC
        '
        Me.txtAmtC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtC.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtC.Location = New System.Drawing.Point(68, 18)
        Me.txtAmtC.Name = "txtAmtC"
        Me.txtAmtC.Size = New System.Drawing.Size(118, 16)
        Me.txtAmtC.TabIndex = 106
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label44)
        Me.Panel24.Controls.Add(Me.Label45)
        Me.Panel24.Controls.Add(Me.txtOtherLine1)
        Me.Panel24.Controls.Add(Me.txtOtherAmt1)
        Me.Panel24.Controls.Add(Me.txtOtherLine2)
        Me.Panel24.Controls.Add(Me.txtOtherAmt2)
        Me.Panel24.Controls.Add(Me.txtOtherLine3)
        Me.Panel24.Controls.Add(Me.txtOtherAmt3)
        Me.Panel24.Location = New System.Drawing.Point(0, 368)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(570, 76)
        Me.Panel24.TabIndex = 107
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.Location = New System.Drawing.Point(2, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(20, 14)
        Me.Label44.TabIndex = 108
        Me.Label44.Text = "14"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label45.Location = New System.Drawing.Point(24, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(542, 14)
        Me.Label45.TabIndex = 109
        Me.Label45.Text = "Other"
        '
        'txtOtherLine1
        '
        Me.txtOtherLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherLine1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtherLine1.Location = New System.Drawing.Point(4, 18)
        Me.txtOtherLine1.Name = "txtOtherLine1"
        Me.txtOtherLine1.Size = New System.Drawing.Size(300, 16)
        Me.txtOtherLine1.TabIndex = 110
        '
        'txtOtherAmt1
        '
        Me.txtOtherAmt1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherAmt1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtherAmt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtOtherAmt1.Location = New System.Drawing.Point(310, 18)
        Me.txtOtherAmt1.Name = "txtOtherAmt1"
        Me.txtOtherAmt1.Size = New System.Drawing.Size(254, 16)
        Me.txtOtherAmt1.TabIndex = 111
        '
        'txtOtherLine2
        '
        Me.txtOtherLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherLine2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtherLine2.Location = New System.Drawing.Point(4, 36)
        Me.txtOtherLine2.Name = "txtOtherLine2"
        Me.txtOtherLine2.Size = New System.Drawing.Size(300, 16)
        Me.txtOtherLine2.TabIndex = 112
        '
        'txtOtherAmt2
        '
        Me.txtOtherAmt2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherAmt2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtherAmt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtOtherAmt2.Location = New System.Drawing.Point(310, 36)
        Me.txtOtherAmt2.Name = "txtOtherAmt2"
        Me.txtOtherAmt2.Size = New System.Drawing.Size(254, 16)
        Me.txtOtherAmt2.TabIndex = 113
        '
        'txtOtherLine3
        '
        Me.txtOtherLine3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherLine3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtherLine3.Location = New System.Drawing.Point(4, 54)
        Me.txtOtherLine3.Name = "txtOtherLine3"
        Me.txtOtherLine3.Size = New System.Drawing.Size(300, 16)
        Me.txtOtherLine3.TabIndex = 114
        '
        'txtOtherAmt3
        '
        Me.txtOtherAmt3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherAmt3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtherAmt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtOtherAmt3.Location = New System.Drawing.Point(310, 54)
        Me.txtOtherAmt3.Name = "txtOtherAmt3"
        Me.txtOtherAmt3.Size = New System.Drawing.Size(254, 16)
        Me.txtOtherAmt3.TabIndex = 115
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label46)
        Me.Panel25.Controls.Add(Me.Label47)
        Me.Panel25.Controls.Add(Me.cbbCodeD)
        Me.Panel25.Controls.Add(Me.txtAmtD)
        Me.Panel25.Location = New System.Drawing.Point(570, 368)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(190, 40)
        Me.Panel25.TabIndex = 116
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.Location = New System.Drawing.Point(2, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(26, 14)
        Me.Label46.TabIndex = 117
        Me.Label46.Text = "12d"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label47.Location = New System.Drawing.Point(30, 2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(156, 14)
        Me.Label47.TabIndex = 118
        Me.Label47.Text = "Code and amount (see instructions)"
        '
        'cbbCodeD
        '
        Me.cbbCodeD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbCodeD.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cbbCodeD.FormattingEnabled = True
        Me.cbbCodeD.Location = New System.Drawing.Point(4, 16)
        Me.cbbCodeD.Name = "cbbCodeD"
        Me.cbbCodeD.Size = New System.Drawing.Size(60, 21)
        Me.cbbCodeD.TabIndex = 119
        '
        'txtAmtD
        '
        Me.txtAmtD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmtD.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAmtD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtD.Location = New System.Drawing.Point(68, 18)
        Me.txtAmtD.Name = "txtAmtD"
        Me.txtAmtD.Size = New System.Drawing.Size(118, 16)
        Me.txtAmtD.TabIndex = 120
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Label48)
        Me.Panel26.Controls.Add(Me.Label49)
        Me.Panel26.Controls.Add(Me.txtStateCode1)
        Me.Panel26.Controls.Add(Me.txtStateId1)
        Me.Panel26.Controls.Add(Me.txtStateCode2)
        Me.Panel26.Controls.Add(Me.txtStateId2)
        Me.Panel26.Location = New System.Drawing.Point(0, 444)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(200, 60)
        Me.Panel26.TabIndex = 121
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label48.Location = New System.Drawing.Point(2, 2)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(20, 14)
        Me.Label48.TabIndex = 122
        Me.Label48.Text = "15"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label49.Location = New System.Drawing.Point(24, 2)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(172, 14)
        Me.Label49.TabIndex = 123
        Me.Label49.Text = "State / Employer's state ID number"
        '
        'txtStateCode1
        '
        Me.txtStateCode1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateCode1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateCode1.Location = New System.Drawing.Point(4, 18)
        Me.txtStateCode1.Name = "txtStateCode1"
        Me.txtStateCode1.Size = New System.Drawing.Size(40, 16)
        Me.txtStateCode1.TabIndex = 124
        '
        'txtStateId1
        '
        Me.txtStateId1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateId1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateId1.Location = New System.Drawing.Point(48, 18)
        Me.txtStateId1.Name = "txtStateId1"
        Me.txtStateId1.Size = New System.Drawing.Size(146, 16)
        Me.txtStateId1.TabIndex = 125
        '
        'txtStateCode2
        '
        Me.txtStateCode2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateCode2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateCode2.Location = New System.Drawing.Point(4, 38)
        Me.txtStateCode2.Name = "txtStateCode2"
        Me.txtStateCode2.Size = New System.Drawing.Size(40, 16)
        Me.txtStateCode2.TabIndex = 126
        '
        'txtStateId2
        '
        Me.txtStateId2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateId2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateId2.Location = New System.Drawing.Point(48, 38)
        Me.txtStateId2.Name = "txtStateId2"
        Me.txtStateId2.Size = New System.Drawing.Size(146, 16)
        Me.txtStateId2.TabIndex = 127
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Label50)
        Me.Panel27.Controls.Add(Me.Label51)
        Me.Panel27.Controls.Add(Me.txtStateWages1)
        Me.Panel27.Controls.Add(Me.txtStateWages2)
        Me.Panel27.Location = New System.Drawing.Point(200, 444)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(112, 60)
        Me.Panel27.TabIndex = 128
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label50.Location = New System.Drawing.Point(2, 2)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(20, 14)
        Me.Label50.TabIndex = 129
        Me.Label50.Text = "16"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label51.Location = New System.Drawing.Point(24, 2)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(84, 14)
        Me.Label51.TabIndex = 130
        Me.Label51.Text = "State wages, tips, etc."
        '
        'txtStateWages1
        '
        Me.txtStateWages1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateWages1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateWages1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateWages1.Location = New System.Drawing.Point(4, 18)
        Me.txtStateWages1.Name = "txtStateWages1"
        Me.txtStateWages1.Size = New System.Drawing.Size(104, 16)
        Me.txtStateWages1.TabIndex = 131
        '
        'txtStateWages2
        '
        Me.txtStateWages2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateWages2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateWages2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateWages2.Location = New System.Drawing.Point(4, 38)
        Me.txtStateWages2.Name = "txtStateWages2"
        Me.txtStateWages2.Size = New System.Drawing.Size(104, 16)
        Me.txtStateWages2.TabIndex = 132
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label52)
        Me.Panel28.Controls.Add(Me.Label53)
        Me.Panel28.Controls.Add(Me.txtStateIncomeTax1)
        Me.Panel28.Controls.Add(Me.txtStateIncomeTax2)
        Me.Panel28.Location = New System.Drawing.Point(312, 444)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(112, 60)
        Me.Panel28.TabIndex = 133
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label52.Location = New System.Drawing.Point(2, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(20, 14)
        Me.Label52.TabIndex = 134
        Me.Label52.Text = "17"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label53.Location = New System.Drawing.Point(24, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(84, 14)
        Me.Label53.TabIndex = 135
        Me.Label53.Text = "State income tax"
        '
        'txtStateIncomeTax1
        '
        Me.txtStateIncomeTax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIncomeTax1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateIncomeTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateIncomeTax1.Location = New System.Drawing.Point(4, 18)
        Me.txtStateIncomeTax1.Name = "txtStateIncomeTax1"
        Me.txtStateIncomeTax1.Size = New System.Drawing.Size(104, 16)
        Me.txtStateIncomeTax1.TabIndex = 136
        '
        'txtStateIncomeTax2
        '
        Me.txtStateIncomeTax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIncomeTax2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateIncomeTax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateIncomeTax2.Location = New System.Drawing.Point(4, 38)
        Me.txtStateIncomeTax2.Name = "txtStateIncomeTax2"
        Me.txtStateIncomeTax2.Size = New System.Drawing.Size(104, 16)
        Me.txtStateIncomeTax2.TabIndex = 137
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label54)
        Me.Panel29.Controls.Add(Me.Label55)
        Me.Panel29.Controls.Add(Me.txtLocalWages1)
        Me.Panel29.Controls.Add(Me.txtLocalWages2)
        Me.Panel29.Location = New System.Drawing.Point(424, 444)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(112, 60)
        Me.Panel29.TabIndex = 138
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label54.Location = New System.Drawing.Point(2, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(20, 14)
        Me.Label54.TabIndex = 139
        Me.Label54.Text = "18"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label55.Location = New System.Drawing.Point(24, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(84, 14)
        Me.Label55.TabIndex = 140
        Me.Label55.Text = "Local wages, tips, etc."
        '
        'txtLocalWages1
        '
        Me.txtLocalWages1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalWages1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalWages1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLocalWages1.Location = New System.Drawing.Point(4, 18)
        Me.txtLocalWages1.Name = "txtLocalWages1"
        Me.txtLocalWages1.Size = New System.Drawing.Size(104, 16)
        Me.txtLocalWages1.TabIndex = 141
        '
        'txtLocalWages2
        '
        Me.txtLocalWages2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalWages2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalWages2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLocalWages2.Location = New System.Drawing.Point(4, 38)
        Me.txtLocalWages2.Name = "txtLocalWages2"
        Me.txtLocalWages2.Size = New System.Drawing.Size(104, 16)
        Me.txtLocalWages2.TabIndex = 142
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label56)
        Me.Panel30.Controls.Add(Me.Label57)
        Me.Panel30.Controls.Add(Me.txtLocalIncomeTax1)
        Me.Panel30.Controls.Add(Me.txtLocalIncomeTax2)
        Me.Panel30.Location = New System.Drawing.Point(536, 444)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(112, 60)
        Me.Panel30.TabIndex = 143
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label56.Location = New System.Drawing.Point(2, 2)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(20, 14)
        Me.Label56.TabIndex = 144
        Me.Label56.Text = "19"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label57.Location = New System.Drawing.Point(24, 2)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(84, 14)
        Me.Label57.TabIndex = 145
        Me.Label57.Text = "Local income tax"
        '
        'txtLocalIncomeTax1
        '
        Me.txtLocalIncomeTax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalIncomeTax1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalIncomeTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLocalIncomeTax1.Location = New System.Drawing.Point(4, 18)
        Me.txtLocalIncomeTax1.Name = "txtLocalIncomeTax1"
        Me.txtLocalIncomeTax1.Size = New System.Drawing.Size(104, 16)
        Me.txtLocalIncomeTax1.TabIndex = 146
        '
        'txtLocalIncomeTax2
        '
        Me.txtLocalIncomeTax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalIncomeTax2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalIncomeTax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLocalIncomeTax2.Location = New System.Drawing.Point(4, 38)
        Me.txtLocalIncomeTax2.Name = "txtLocalIncomeTax2"
        Me.txtLocalIncomeTax2.Size = New System.Drawing.Size(104, 16)
        Me.txtLocalIncomeTax2.TabIndex = 147
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label58)
        Me.Panel31.Controls.Add(Me.Label59)
        Me.Panel31.Controls.Add(Me.txtLocalityName1)
        Me.Panel31.Controls.Add(Me.txtLocalityName2)
        Me.Panel31.Location = New System.Drawing.Point(648, 444)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(112, 60)
        Me.Panel31.TabIndex = 148
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label58.Location = New System.Drawing.Point(2, 2)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(20, 14)
        Me.Label58.TabIndex = 149
        Me.Label58.Text = "20"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label59.Location = New System.Drawing.Point(24, 2)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(84, 14)
        Me.Label59.TabIndex = 150
        Me.Label59.Text = "Locality name"
        '
        'txtLocalityName1
        '
        Me.txtLocalityName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalityName1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalityName1.Location = New System.Drawing.Point(4, 18)
        Me.txtLocalityName1.Name = "txtLocalityName1"
        Me.txtLocalityName1.Size = New System.Drawing.Size(104, 16)
        Me.txtLocalityName1.TabIndex = 151
        '
        'txtLocalityName2
        '
        Me.txtLocalityName2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalityName2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalityName2.Location = New System.Drawing.Point(4, 38)
        Me.txtLocalityName2.Name = "txtLocalityName2"
        Me.txtLocalityName2.Size = New System.Drawing.Size(104, 16)
        Me.txtLocalityName2.TabIndex = 152
        '
        'lblTaxCount
        '
        Me.lblTaxCount.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lblTaxCount.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.lblTaxCount.Location = New System.Drawing.Point(520, 508)
        Me.lblTaxCount.Name = "lblTaxCount"
        Me.lblTaxCount.Size = New System.Drawing.Size(236, 16)
        Me.lblTaxCount.TabIndex = 153
        Me.lblTaxCount.Text = ""
        '
        'Label60
        '
        Me.Label60.Visible = False
        Me.Label60.Location = New System.Drawing.Point(0, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(1, 1)
        Me.Label60.TabIndex = 154
        '
        'Label61
        '
        Me.Label61.Visible = False
        Me.Label61.Location = New System.Drawing.Point(0, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(1, 1)
        Me.Label61.TabIndex = 155
        '
        'Label62
        '
        Me.Label62.Visible = False
        Me.Label62.Location = New System.Drawing.Point(0, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(1, 1)
        Me.Label62.TabIndex = 156
        '
        'Label63
        '
        Me.Label63.Visible = False
        Me.Label63.Location = New System.Drawing.Point(0, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(1, 1)
        Me.Label63.TabIndex = 157
        '
        'Label64
        '
        Me.Label64.Visible = False
        Me.Label64.Location = New System.Drawing.Point(0, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(1, 1)
        Me.Label64.TabIndex = 158
        '
        'Label65
        '
        Me.Label65.Visible = False
        Me.Label65.Location = New System.Drawing.Point(0, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(1, 1)
        Me.Label65.TabIndex = 159
        '
        'Label66
        '
        Me.Label66.Visible = False
        Me.Label66.Location = New System.Drawing.Point(0, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(1, 1)
        Me.Label66.TabIndex = 160
        '
        'Label67
        '
        Me.Label67.Visible = False
        Me.Label67.Location = New System.Drawing.Point(0, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(1, 1)
        Me.Label67.TabIndex = 161
        '
        'Label68
        '
        Me.Label68.Visible = False
        Me.Label68.Location = New System.Drawing.Point(0, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(1, 1)
        Me.Label68.TabIndex = 162
        '
        'Label69
        '
        Me.Label69.Visible = False
        Me.Label69.Location = New System.Drawing.Point(0, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(1, 1)
        Me.Label69.TabIndex = 163
        '
        'Label70
        '
        Me.Label70.Visible = False
        Me.Label70.Location = New System.Drawing.Point(0, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(1, 1)
        Me.Label70.TabIndex = 164
        '
        'Label71
        '
        Me.Label71.Visible = False
        Me.Label71.Location = New System.Drawing.Point(0, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(1, 1)
        Me.Label71.TabIndex = 165
        '
        'Label72
        '
        Me.Label72.Visible = False
        Me.Label72.Location = New System.Drawing.Point(0, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(1, 1)
        Me.Label72.TabIndex = 166
        '
        'Label73
        '
        Me.Label73.Visible = False
        Me.Label73.Location = New System.Drawing.Point(0, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(1, 1)
        Me.Label73.TabIndex = 167
        '
        'Label74
        '
        Me.Label74.Visible = False
        Me.Label74.Location = New System.Drawing.Point(0, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(1, 1)
        Me.Label74.TabIndex = 168
        '
        'Label75
        '
        Me.Label75.Visible = False
        Me.Label75.Location = New System.Drawing.Point(0, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(1, 1)
        Me.Label75.TabIndex = 169
        '
        'Label76
        '
        Me.Label76.Visible = False
        Me.Label76.Location = New System.Drawing.Point(0, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(1, 1)
        Me.Label76.TabIndex = 170
        '
        'Label77
        '
        Me.Label77.Visible = False
        Me.Label77.Location = New System.Drawing.Point(0, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(1, 1)
        Me.Label77.TabIndex = 171
        '
        'Label78
        '
        Me.Label78.Visible = False
        Me.Label78.Location = New System.Drawing.Point(0, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(1, 1)
        Me.Label78.TabIndex = 172
        '
        'Label79
        '
        Me.Label79.Visible = False
        Me.Label79.Location = New System.Drawing.Point(0, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(1, 1)
        Me.Label79.TabIndex = 173
        '
        'Label80
        '
        Me.Label80.Visible = False
        Me.Label80.Location = New System.Drawing.Point(0, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(1, 1)
        Me.Label80.TabIndex = 174
        '
        'Label81
        '
        Me.Label81.Visible = False
        Me.Label81.Location = New System.Drawing.Point(0, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(1, 1)
        Me.Label81.TabIndex = 175
        '
        'Label82
        '
        Me.Label82.Visible = False
        Me.Label82.Location = New System.Drawing.Point(0, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(1, 1)
        Me.Label82.TabIndex = 176
        '
        'Label83
        '
        Me.Label83.Visible = False
        Me.Label83.Location = New System.Drawing.Point(0, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(1, 1)
        Me.Label83.TabIndex = 177
        '
        'Label84
        '
        Me.Label84.Visible = False
        Me.Label84.Location = New System.Drawing.Point(0, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(1, 1)
        Me.Label84.TabIndex = 178
        '
        'Label85
        '
        Me.Label85.Visible = False
        Me.Label85.Location = New System.Drawing.Point(0, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(1, 1)
        Me.Label85.TabIndex = 179
        '
        'Label86
        '
        Me.Label86.Visible = False
        Me.Label86.Location = New System.Drawing.Point(0, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(1, 1)
        Me.Label86.TabIndex = 180
        '
        'Label87
        '
        Me.Label87.Visible = False
        Me.Label87.Location = New System.Drawing.Point(0, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(1, 1)
        Me.Label87.TabIndex = 181
        '
        'Label88
        '
        Me.Label88.Visible = False
        Me.Label88.Location = New System.Drawing.Point(0, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(1, 1)
        Me.Label88.TabIndex = 182
        '
        'Label89
        '
        Me.Label89.Visible = False
        Me.Label89.Location = New System.Drawing.Point(0, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(1, 1)
        Me.Label89.TabIndex = 183
        '
        'Label90
        '
        Me.Label90.Visible = False
        Me.Label90.Location = New System.Drawing.Point(0, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(1, 1)
        Me.Label90.TabIndex = 184
        '
        'Label91
        '
        Me.Label91.Visible = False
        Me.Label91.Location = New System.Drawing.Point(0, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(1, 1)
        Me.Label91.TabIndex = 185
        '
        'Label92
        '
        Me.Label92.Visible = False
        Me.Label92.Location = New System.Drawing.Point(0, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(1, 1)
        Me.Label92.TabIndex = 186
        '
        'Label93
        '
        Me.Label93.Visible = False
        Me.Label93.Location = New System.Drawing.Point(0, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(1, 1)
        Me.Label93.TabIndex = 187
        '
        'Label94
        '
        Me.Label94.Visible = False
        Me.Label94.Location = New System.Drawing.Point(0, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(1, 1)
        Me.Label94.TabIndex = 188
        '
        'Label95
        '
        Me.Label95.Visible = False
        Me.Label95.Location = New System.Drawing.Point(0, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(1, 1)
        Me.Label95.TabIndex = 189
        '
        'Label96
        '
        Me.Label96.Visible = False
        Me.Label96.Location = New System.Drawing.Point(0, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(1, 1)
        Me.Label96.TabIndex = 190
        '
        'Label97
        '
        Me.Label97.Visible = False
        Me.Label97.Location = New System.Drawing.Point(0, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(1, 1)
        Me.Label97.TabIndex = 191
        '
        'Label98
        '
        Me.Label98.Visible = False
        Me.Label98.Location = New System.Drawing.Point(0, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(1, 1)
        Me.Label98.TabIndex = 192
        '
        'Label99
        '
        Me.Label99.Visible = False
        Me.Label99.Location = New System.Drawing.Point(0, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(1, 1)
        Me.Label99.TabIndex = 193
        '
        'Panel32
        '
        Me.Panel32.Visible = False
        Me.Panel32.Location = New System.Drawing.Point(0, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(1, 1)
        Me.Panel32.TabIndex = 194
        '
        'IrsFormw2Uc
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
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.lblTaxCount)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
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
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Panel32)
        Me.Name = "IrsFormw2Uc"
        Me.Size = New System.Drawing.Size(762, 530)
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
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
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
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
