Partial Class IrsFormw3Uc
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.lbCMBNo = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtControlNumber = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtTotalNumber = New System.Windows.Forms.TextBox()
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
        Me.cbIs941 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cbIsMilitary = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cbIs943 = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cbIs944 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cbIsCT1 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cbIsHshld = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cbIsMedicare = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cbIsNoneApply = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cbIs501c = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cbIsStateLocalNon501c = New System.Windows.Forms.CheckBox()
        Me.Label24_0 = New System.Windows.Forms.Label()
        Me.cbIsStateLocal501c = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cbIsFederal = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cbIsThirdPartySickPay = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtSSWages = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtSSTWH = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtMedicareWagesTips = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtMedicareTWH = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtSSTips = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtAllocatedTips = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtEstablishmentNumber = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtFilerEIN = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtDependentCareBenefits = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtNonqualifiedPlans = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtDeferredCompensation = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtThirdPartySickPay = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtIncomeBySickPay = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtOtherEIN = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.cbbState = New System.Windows.Forms.ComboBox()
        Me.txtStateId = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtStateWages = New System.Windows.Forms.TextBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtStateIncome = New System.Windows.Forms.TextBox()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtContactPerson = New System.Windows.Forms.TextBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtPhoneNum = New System.Windows.Forms.TextBox()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtLocalWages = New System.Windows.Forms.TextBox()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtLocalIncome = New System.Windows.Forms.TextBox()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtFaxNum = New System.Windows.Forms.TextBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtOfficeOnly = New System.Windows.Forms.TextBox()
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
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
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
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblFormYear)
        Me.Panel1.Controls.Add(Me.lbCMBNo)
        Me.Panel1.Controls.Add(Me.lblInstruction)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(760, 48)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(6, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Form W-3 Transmittal of Wage and Tax Statements"
        '
        'lblFormYear
        '
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.Location = New System.Drawing.Point(312, 6)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.Size = New System.Drawing.Size(50, 16)
        Me.lblFormYear.TabIndex = 2
        Me.lblFormYear.Text = "2019"
        '
        'lbCMBNo
        '
        Me.lbCMBNo.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.lbCMBNo.Location = New System.Drawing.Point(370, 6)
        Me.lbCMBNo.Name = "lbCMBNo"
        Me.lbCMBNo.Size = New System.Drawing.Size(130, 16)
        Me.lbCMBNo.TabIndex = 3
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
        Me.lblInstruction.TabIndex = 4
        Me.lblInstruction.Text = "Instructions"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(6, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(740, 14)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "The totals are those of the employer's W-2s for the filing method; choose Paper to edit the employer's boxes."
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtControlNumber)
        Me.Panel2.Location = New System.Drawing.Point(0, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(190, 40)
        Me.Panel2.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(2, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 14)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "a"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(18, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 14)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Control number"
        '
        'txtControlNumber
        '
        Me.txtControlNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtControlNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtControlNumber.ReadOnly = True
        Me.txtControlNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtControlNumber.Name = "txtControlNumber"
        Me.txtControlNumber.Size = New System.Drawing.Size(182, 16)
        Me.txtControlNumber.TabIndex = 9
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.txtTotalNumber)
        Me.Panel3.Location = New System.Drawing.Point(190, 48)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(190, 40)
        Me.Panel3.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 14)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "c"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label6.Location = New System.Drawing.Point(18, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(168, 14)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Total number of Forms W-2"
        '
        'txtTotalNumber
        '
        Me.txtTotalNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalNumber.ReadOnly = True
        Me.txtTotalNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtTotalNumber.Name = "txtTotalNumber"
        Me.txtTotalNumber.Size = New System.Drawing.Size(182, 16)
        Me.txtTotalNumber.TabIndex = 13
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
        Me.Panel4.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(2, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 14)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "1"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label8.Location = New System.Drawing.Point(18, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 14)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Wages, tips, other compensation"
        '
        'txtWages
        '
        Me.txtWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWages.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtWages.ReadOnly = True
        Me.txtWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtWages.Location = New System.Drawing.Point(4, 18)
        Me.txtWages.Name = "txtWages"
        Me.txtWages.Size = New System.Drawing.Size(182, 16)
        Me.txtWages.TabIndex = 17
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
        Me.Panel5.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(2, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 14)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "2"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label10.Location = New System.Drawing.Point(18, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(168, 14)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Federal income tax withheld"
        '
        'txtFedIncomeTWH
        '
        Me.txtFedIncomeTWH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFedIncomeTWH.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFedIncomeTWH.ReadOnly = True
        Me.txtFedIncomeTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFedIncomeTWH.Location = New System.Drawing.Point(4, 18)
        Me.txtFedIncomeTWH.Name = "txtFedIncomeTWH"
        Me.txtFedIncomeTWH.Size = New System.Drawing.Size(182, 16)
        Me.txtFedIncomeTWH.TabIndex = 21
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.cbIs941)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Controls.Add(Me.cbIsMilitary)
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.cbIs943)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.cbIs944)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.cbIsCT1)
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Controls.Add(Me.cbIsHshld)
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Controls.Add(Me.cbIsMedicare)
        Me.Panel6.Controls.Add(Me.Label20)
        Me.Panel6.Location = New System.Drawing.Point(0, 88)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(380, 60)
        Me.Panel6.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(2, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 14)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "b"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label12.Location = New System.Drawing.Point(18, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(358, 14)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Kind of Payer (Check one)"
        '
        'cbIs941
        '
        Me.cbIs941.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIs941.Enabled = False
        Me.cbIs941.Location = New System.Drawing.Point(4, 18)
        Me.cbIs941.Name = "cbIs941"
        Me.cbIs941.Size = New System.Drawing.Size(16, 16)
        Me.cbIs941.TabIndex = 25
        Me.cbIs941.Text = ""
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label13.Location = New System.Drawing.Point(22, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 14)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "941"
        '
        'cbIsMilitary
        '
        Me.cbIsMilitary.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsMilitary.Enabled = False
        Me.cbIsMilitary.Location = New System.Drawing.Point(98, 18)
        Me.cbIsMilitary.Name = "cbIsMilitary"
        Me.cbIsMilitary.Size = New System.Drawing.Size(16, 16)
        Me.cbIsMilitary.TabIndex = 27
        Me.cbIsMilitary.Text = ""
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label15.Location = New System.Drawing.Point(116, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(74, 14)
        Me.Label15.TabIndex = 28
        Me.Label15.Text = "Military"
        '
        'cbIs943
        '
        Me.cbIs943.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIs943.Enabled = False
        Me.cbIs943.Location = New System.Drawing.Point(192, 18)
        Me.cbIs943.Name = "cbIs943"
        Me.cbIs943.Size = New System.Drawing.Size(16, 16)
        Me.cbIs943.TabIndex = 29
        Me.cbIs943.Text = ""
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label16.Location = New System.Drawing.Point(210, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(74, 14)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "943"
        '
        'cbIs944
        '
        Me.cbIs944.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIs944.Enabled = False
        Me.cbIs944.Location = New System.Drawing.Point(286, 18)
        Me.cbIs944.Name = "cbIs944"
        Me.cbIs944.Size = New System.Drawing.Size(16, 16)
        Me.cbIs944.TabIndex = 31
        Me.cbIs944.Text = ""
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label17.Location = New System.Drawing.Point(304, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(74, 14)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "944"
        '
        'cbIsCT1
        '
        Me.cbIsCT1.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsCT1.Enabled = False
        Me.cbIsCT1.Location = New System.Drawing.Point(4, 38)
        Me.cbIsCT1.Name = "cbIsCT1"
        Me.cbIsCT1.Size = New System.Drawing.Size(16, 16)
        Me.cbIsCT1.TabIndex = 33
        Me.cbIsCT1.Text = ""
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label18.Location = New System.Drawing.Point(22, 40)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(74, 14)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "CT-1"
        '
        'cbIsHshld
        '
        Me.cbIsHshld.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsHshld.Enabled = False
        Me.cbIsHshld.Location = New System.Drawing.Point(98, 38)
        Me.cbIsHshld.Name = "cbIsHshld"
        Me.cbIsHshld.Size = New System.Drawing.Size(16, 16)
        Me.cbIsHshld.TabIndex = 35
        Me.cbIsHshld.Text = ""
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label19.Location = New System.Drawing.Point(116, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(74, 14)
        Me.Label19.TabIndex = 36
        Me.Label19.Text = "Hshld. emp."
        '
        'cbIsMedicare
        '
        Me.cbIsMedicare.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsMedicare.Enabled = False
        Me.cbIsMedicare.Location = New System.Drawing.Point(192, 38)
        Me.cbIsMedicare.Name = "cbIsMedicare"
        Me.cbIsMedicare.Size = New System.Drawing.Size(16, 16)
        Me.cbIsMedicare.TabIndex = 37
        Me.cbIsMedicare.Text = ""
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(210, 40)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 14)
        Me.Label20.TabIndex = 38
        Me.Label20.Text = "Medicare govt. emp."
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.cbIsNoneApply)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.cbIs501c)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Controls.Add(Me.cbIsStateLocalNon501c)
        Me.Panel7.Controls.Add(Me.Label24_0)
        Me.Panel7.Controls.Add(Me.cbIsStateLocal501c)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.cbIsFederal)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Controls.Add(Me.cbIsThirdPartySickPay)
        Me.Panel7.Controls.Add(Me.Label27)
        Me.Panel7.Location = New System.Drawing.Point(0, 148)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(380, 60)
        Me.Panel7.TabIndex = 39
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(2, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(14, 14)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "b"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label22.Location = New System.Drawing.Point(18, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(358, 14)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Kind of Employer (Check one)"
        '
        'cbIsNoneApply
        '
        Me.cbIsNoneApply.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsNoneApply.Enabled = False
        Me.cbIsNoneApply.Location = New System.Drawing.Point(4, 18)
        Me.cbIsNoneApply.Name = "cbIsNoneApply"
        Me.cbIsNoneApply.Size = New System.Drawing.Size(16, 16)
        Me.cbIsNoneApply.TabIndex = 42
        Me.cbIsNoneApply.Text = ""
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label23.Location = New System.Drawing.Point(22, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(74, 14)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "None apply"
        '
        'cbIs501c
        '
        Me.cbIs501c.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIs501c.Enabled = False
        Me.cbIs501c.Location = New System.Drawing.Point(98, 18)
        Me.cbIs501c.Name = "cbIs501c"
        Me.cbIs501c.Size = New System.Drawing.Size(16, 16)
        Me.cbIs501c.TabIndex = 44
        Me.cbIs501c.Text = ""
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24.Location = New System.Drawing.Point(116, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(74, 14)
        Me.Label24.TabIndex = 45
        Me.Label24.Text = "501c non-govt."
        '
        'cbIsStateLocalNon501c
        '
        Me.cbIsStateLocalNon501c.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsStateLocalNon501c.Enabled = False
        Me.cbIsStateLocalNon501c.Location = New System.Drawing.Point(192, 18)
        Me.cbIsStateLocalNon501c.Name = "cbIsStateLocalNon501c"
        Me.cbIsStateLocalNon501c.Size = New System.Drawing.Size(16, 16)
        Me.cbIsStateLocalNon501c.TabIndex = 46
        Me.cbIsStateLocalNon501c.Text = ""
        '
        'Label24_0
        '
        Me.Label24_0.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24_0.Location = New System.Drawing.Point(210, 20)
        Me.Label24_0.Name = "Label24_0"
        Me.Label24_0.Size = New System.Drawing.Size(74, 14)
        Me.Label24_0.TabIndex = 47
        Me.Label24_0.Text = "State/local non-501c"
        '
        'cbIsStateLocal501c
        '
        Me.cbIsStateLocal501c.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsStateLocal501c.Enabled = False
        Me.cbIsStateLocal501c.Location = New System.Drawing.Point(286, 18)
        Me.cbIsStateLocal501c.Name = "cbIsStateLocal501c"
        Me.cbIsStateLocal501c.Size = New System.Drawing.Size(16, 16)
        Me.cbIsStateLocal501c.TabIndex = 48
        Me.cbIsStateLocal501c.Text = ""
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label25.Location = New System.Drawing.Point(304, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 14)
        Me.Label25.TabIndex = 49
        Me.Label25.Text = "State/local 501c"
        '
        'cbIsFederal
        '
        Me.cbIsFederal.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsFederal.Enabled = False
        Me.cbIsFederal.Location = New System.Drawing.Point(4, 38)
        Me.cbIsFederal.Name = "cbIsFederal"
        Me.cbIsFederal.Size = New System.Drawing.Size(16, 16)
        Me.cbIsFederal.TabIndex = 50
        Me.cbIsFederal.Text = ""
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label26.Location = New System.Drawing.Point(22, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(74, 14)
        Me.Label26.TabIndex = 51
        Me.Label26.Text = "Federal govt."
        '
        'cbIsThirdPartySickPay
        '
        Me.cbIsThirdPartySickPay.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.cbIsThirdPartySickPay.Enabled = False
        Me.cbIsThirdPartySickPay.Location = New System.Drawing.Point(98, 38)
        Me.cbIsThirdPartySickPay.Name = "cbIsThirdPartySickPay"
        Me.cbIsThirdPartySickPay.Size = New System.Drawing.Size(16, 16)
        Me.cbIsThirdPartySickPay.TabIndex = 52
        Me.cbIsThirdPartySickPay.Text = ""
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label27.Location = New System.Drawing.Point(116, 40)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(74, 14)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "Third-party sick pay"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.Label29)
        Me.Panel8.Controls.Add(Me.txtSSWages)
        Me.Panel8.Location = New System.Drawing.Point(380, 88)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(190, 40)
        Me.Panel8.TabIndex = 54
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(2, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(14, 14)
        Me.Label28.TabIndex = 55
        Me.Label28.Text = "3"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label29.Location = New System.Drawing.Point(18, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(168, 14)
        Me.Label29.TabIndex = 56
        Me.Label29.Text = "Social security wages"
        '
        'txtSSWages
        '
        Me.txtSSWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSSWages.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtSSWages.ReadOnly = True
        Me.txtSSWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSSWages.Location = New System.Drawing.Point(4, 18)
        Me.txtSSWages.Name = "txtSSWages"
        Me.txtSSWages.Size = New System.Drawing.Size(182, 16)
        Me.txtSSWages.TabIndex = 57
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label30)
        Me.Panel9.Controls.Add(Me.Label31)
        Me.Panel9.Controls.Add(Me.txtSSTWH)
        Me.Panel9.Location = New System.Drawing.Point(570, 88)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(190, 40)
        Me.Panel9.TabIndex = 58
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(2, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 14)
        Me.Label30.TabIndex = 59
        Me.Label30.Text = "4"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label31.Location = New System.Drawing.Point(18, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(168, 14)
        Me.Label31.TabIndex = 60
        Me.Label31.Text = "Social security tax withheld"
        '
        'txtSSTWH
        '
        Me.txtSSTWH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSSTWH.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtSSTWH.ReadOnly = True
        Me.txtSSTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSSTWH.Location = New System.Drawing.Point(4, 18)
        Me.txtSSTWH.Name = "txtSSTWH"
        Me.txtSSTWH.Size = New System.Drawing.Size(182, 16)
        Me.txtSSTWH.TabIndex = 61
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label32)
        Me.Panel10.Controls.Add(Me.Label33)
        Me.Panel10.Controls.Add(Me.txtMedicareWagesTips)
        Me.Panel10.Location = New System.Drawing.Point(380, 128)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(190, 40)
        Me.Panel10.TabIndex = 62
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(14, 14)
        Me.Label32.TabIndex = 63
        Me.Label32.Text = "5"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label33.Location = New System.Drawing.Point(18, 2)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(168, 14)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = "Medicare wages and tips"
        '
        'txtMedicareWagesTips
        '
        Me.txtMedicareWagesTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMedicareWagesTips.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMedicareWagesTips.ReadOnly = True
        Me.txtMedicareWagesTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMedicareWagesTips.Location = New System.Drawing.Point(4, 18)
        Me.txtMedicareWagesTips.Name = "txtMedicareWagesTips"
        Me.txtMedicareWagesTips.Size = New System.Drawing.Size(182, 16)
        Me.txtMedicareWagesTips.TabIndex = 65
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label34)
        Me.Panel11.Controls.Add(Me.Label35)
        Me.Panel11.Controls.Add(Me.txtMedicareTWH)
        Me.Panel11.Location = New System.Drawing.Point(570, 128)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(190, 40)
        Me.Panel11.TabIndex = 66
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.Location = New System.Drawing.Point(2, 2)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(14, 14)
        Me.Label34.TabIndex = 67
        Me.Label34.Text = "6"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label35.Location = New System.Drawing.Point(18, 2)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(168, 14)
        Me.Label35.TabIndex = 68
        Me.Label35.Text = "Medicare tax withheld"
        '
        'txtMedicareTWH
        '
        Me.txtMedicareTWH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMedicareTWH.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtMedicareTWH.ReadOnly = True
        Me.txtMedicareTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtMedicareTWH.Location = New System.Drawing.Point(4, 18)
        Me.txtMedicareTWH.Name = "txtMedicareTWH"
        Me.txtMedicareTWH.Size = New System.Drawing.Size(182, 16)
        Me.txtMedicareTWH.TabIndex = 69
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label36)
        Me.Panel12.Controls.Add(Me.Label37)
        Me.Panel12.Controls.Add(Me.txtSSTips)
        Me.Panel12.Location = New System.Drawing.Point(380, 168)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(190, 40)
        Me.Panel12.TabIndex = 70
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.Location = New System.Drawing.Point(2, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(14, 14)
        Me.Label36.TabIndex = 71
        Me.Label36.Text = "7"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label37.Location = New System.Drawing.Point(18, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(168, 14)
        Me.Label37.TabIndex = 72
        Me.Label37.Text = "Social security tips"
        '
        'txtSSTips
        '
        Me.txtSSTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSSTips.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtSSTips.ReadOnly = True
        Me.txtSSTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSSTips.Location = New System.Drawing.Point(4, 18)
        Me.txtSSTips.Name = "txtSSTips"
        Me.txtSSTips.Size = New System.Drawing.Size(182, 16)
        Me.txtSSTips.TabIndex = 73
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label38)
        Me.Panel13.Controls.Add(Me.Label39)
        Me.Panel13.Controls.Add(Me.txtAllocatedTips)
        Me.Panel13.Location = New System.Drawing.Point(570, 168)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(190, 40)
        Me.Panel13.TabIndex = 74
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.Location = New System.Drawing.Point(2, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(14, 14)
        Me.Label38.TabIndex = 75
        Me.Label38.Text = "8"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(18, 2)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(168, 14)
        Me.Label39.TabIndex = 76
        Me.Label39.Text = "Allocated tips"
        '
        'txtAllocatedTips
        '
        Me.txtAllocatedTips.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAllocatedTips.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAllocatedTips.ReadOnly = True
        Me.txtAllocatedTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAllocatedTips.Location = New System.Drawing.Point(4, 18)
        Me.txtAllocatedTips.Name = "txtAllocatedTips"
        Me.txtAllocatedTips.Size = New System.Drawing.Size(182, 16)
        Me.txtAllocatedTips.TabIndex = 77
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label40)
        Me.Panel14.Controls.Add(Me.Label41)
        Me.Panel14.Controls.Add(Me.txtEstablishmentNumber)
        Me.Panel14.Location = New System.Drawing.Point(0, 208)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(190, 40)
        Me.Panel14.TabIndex = 78
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.Location = New System.Drawing.Point(2, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(14, 14)
        Me.Label40.TabIndex = 79
        Me.Label40.Text = "d"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label41.Location = New System.Drawing.Point(18, 2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(168, 14)
        Me.Label41.TabIndex = 80
        Me.Label41.Text = "Establishment number"
        '
        'txtEstablishmentNumber
        '
        Me.txtEstablishmentNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEstablishmentNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtEstablishmentNumber.ReadOnly = True
        Me.txtEstablishmentNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtEstablishmentNumber.Name = "txtEstablishmentNumber"
        Me.txtEstablishmentNumber.Size = New System.Drawing.Size(182, 16)
        Me.txtEstablishmentNumber.TabIndex = 81
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label42)
        Me.Panel15.Controls.Add(Me.Label43)
        Me.Panel15.Controls.Add(Me.txtFilerEIN)
        Me.Panel15.Location = New System.Drawing.Point(190, 208)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(190, 40)
        Me.Panel15.TabIndex = 82
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(2, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(14, 14)
        Me.Label42.TabIndex = 83
        Me.Label42.Text = "e"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label43.Location = New System.Drawing.Point(18, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(168, 14)
        Me.Label43.TabIndex = 84
        Me.Label43.Text = "Employer identification number (EIN)"
        '
        'txtFilerEIN
        '
        Me.txtFilerEIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerEIN.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerEIN.ReadOnly = True
        Me.txtFilerEIN.Location = New System.Drawing.Point(4, 18)
        Me.txtFilerEIN.Name = "txtFilerEIN"
        Me.txtFilerEIN.Size = New System.Drawing.Size(182, 16)
        Me.txtFilerEIN.TabIndex = 85
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label44)
        Me.Panel16.Controls.Add(Me.Label45)
        Me.Panel16.Controls.Add(Me.txtDependentCareBenefits)
        Me.Panel16.Location = New System.Drawing.Point(380, 208)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(190, 40)
        Me.Panel16.TabIndex = 86
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.Location = New System.Drawing.Point(2, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(20, 14)
        Me.Label44.TabIndex = 87
        Me.Label44.Text = "10"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label45.Location = New System.Drawing.Point(24, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(162, 14)
        Me.Label45.TabIndex = 88
        Me.Label45.Text = "Dependent care benefits"
        '
        'txtDependentCareBenefits
        '
        Me.txtDependentCareBenefits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDependentCareBenefits.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtDependentCareBenefits.ReadOnly = True
        Me.txtDependentCareBenefits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDependentCareBenefits.Location = New System.Drawing.Point(4, 18)
        Me.txtDependentCareBenefits.Name = "txtDependentCareBenefits"
        Me.txtDependentCareBenefits.Size = New System.Drawing.Size(182, 16)
        Me.txtDependentCareBenefits.TabIndex = 89
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label46)
        Me.Panel17.Controls.Add(Me.Label47)
        Me.Panel17.Controls.Add(Me.txtNonqualifiedPlans)
        Me.Panel17.Location = New System.Drawing.Point(570, 208)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(190, 40)
        Me.Panel17.TabIndex = 90
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.Location = New System.Drawing.Point(2, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(20, 14)
        Me.Label46.TabIndex = 91
        Me.Label46.Text = "11"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label47.Location = New System.Drawing.Point(24, 2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(162, 14)
        Me.Label47.TabIndex = 92
        Me.Label47.Text = "Nonqualified plans"
        '
        'txtNonqualifiedPlans
        '
        Me.txtNonqualifiedPlans.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNonqualifiedPlans.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtNonqualifiedPlans.ReadOnly = True
        Me.txtNonqualifiedPlans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNonqualifiedPlans.Location = New System.Drawing.Point(4, 18)
        Me.txtNonqualifiedPlans.Name = "txtNonqualifiedPlans"
        Me.txtNonqualifiedPlans.Size = New System.Drawing.Size(182, 16)
        Me.txtNonqualifiedPlans.TabIndex = 93
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label48)
        Me.Panel18.Controls.Add(Me.Label49)
        Me.Panel18.Controls.Add(Me.txtFilerName)
        Me.Panel18.Location = New System.Drawing.Point(0, 248)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(380, 40)
        Me.Panel18.TabIndex = 94
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label48.Location = New System.Drawing.Point(2, 2)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(14, 14)
        Me.Label48.TabIndex = 95
        Me.Label48.Text = "f"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label49.Location = New System.Drawing.Point(18, 2)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(358, 14)
        Me.Label49.TabIndex = 96
        Me.Label49.Text = "Employer's name"
        '
        'txtFilerName
        '
        Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerName.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Location = New System.Drawing.Point(4, 18)
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.Size = New System.Drawing.Size(372, 16)
        Me.txtFilerName.TabIndex = 97
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label50)
        Me.Panel19.Controls.Add(Me.Label51)
        Me.Panel19.Controls.Add(Me.txtDeferredCompensation)
        Me.Panel19.Location = New System.Drawing.Point(380, 248)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(190, 40)
        Me.Panel19.TabIndex = 98
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label50.Location = New System.Drawing.Point(2, 2)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(26, 14)
        Me.Label50.TabIndex = 99
        Me.Label50.Text = "12a"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label51.Location = New System.Drawing.Point(30, 2)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(156, 14)
        Me.Label51.TabIndex = 100
        Me.Label51.Text = "Deferred compensation"
        '
        'txtDeferredCompensation
        '
        Me.txtDeferredCompensation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDeferredCompensation.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtDeferredCompensation.ReadOnly = True
        Me.txtDeferredCompensation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtDeferredCompensation.Location = New System.Drawing.Point(4, 18)
        Me.txtDeferredCompensation.Name = "txtDeferredCompensation"
        Me.txtDeferredCompensation.Size = New System.Drawing.Size(182, 16)
        Me.txtDeferredCompensation.TabIndex = 101
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label52)
        Me.Panel20.Controls.Add(Me.Label53)
        Me.Panel20.Controls.Add(Me.txtThirdPartySickPay)
        Me.Panel20.Location = New System.Drawing.Point(570, 248)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(190, 40)
        Me.Panel20.TabIndex = 102
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label52.Location = New System.Drawing.Point(2, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(20, 14)
        Me.Label52.TabIndex = 103
        Me.Label52.Text = "13"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label53.Location = New System.Drawing.Point(24, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(162, 14)
        Me.Label53.TabIndex = 104
        Me.Label53.Text = "For third-party sick pay use only"
        '
        'txtThirdPartySickPay
        '
        Me.txtThirdPartySickPay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtThirdPartySickPay.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtThirdPartySickPay.ReadOnly = True
        Me.txtThirdPartySickPay.Location = New System.Drawing.Point(4, 18)
        Me.txtThirdPartySickPay.Name = "txtThirdPartySickPay"
        Me.txtThirdPartySickPay.Size = New System.Drawing.Size(182, 16)
        Me.txtThirdPartySickPay.TabIndex = 105
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label54)
        Me.Panel21.Controls.Add(Me.Label55)
        Me.Panel21.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel21.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel21.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel21.Controls.Add(Me.txtFilerPhone)
        Me.Panel21.Location = New System.Drawing.Point(0, 288)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(380, 96)
        Me.Panel21.TabIndex = 106
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label54.Location = New System.Drawing.Point(2, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(14, 14)
        Me.Label54.TabIndex = 107
        Me.Label54.Text = "g"
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label55.Location = New System.Drawing.Point(18, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(358, 14)
        Me.Label55.TabIndex = 108
        Me.Label55.Text = "Employer's address and ZIP code, and telephone no."
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(4, 18)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerAddressLine1.TabIndex = 109
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(4, 36)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerAddressLine2.TabIndex = 110
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(4, 54)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerAddressCityStateZip.TabIndex = 111
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerPhone.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.Location = New System.Drawing.Point(4, 72)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.Size = New System.Drawing.Size(370, 16)
        Me.txtFilerPhone.TabIndex = 112
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label56)
        Me.Panel22.Controls.Add(Me.Label57)
        Me.Panel22.Controls.Add(Me.txtIncomeBySickPay)
        Me.Panel22.Location = New System.Drawing.Point(380, 288)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(190, 40)
        Me.Panel22.TabIndex = 113
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label56.Location = New System.Drawing.Point(2, 2)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(20, 14)
        Me.Label56.TabIndex = 114
        Me.Label56.Text = "14"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label57.Location = New System.Drawing.Point(24, 2)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(162, 14)
        Me.Label57.TabIndex = 115
        Me.Label57.Text = "Income tax withheld by payer of third-party sick pay"
        '
        'txtIncomeBySickPay
        '
        Me.txtIncomeBySickPay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIncomeBySickPay.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtIncomeBySickPay.ReadOnly = True
        Me.txtIncomeBySickPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtIncomeBySickPay.Location = New System.Drawing.Point(4, 18)
        Me.txtIncomeBySickPay.Name = "txtIncomeBySickPay"
        Me.txtIncomeBySickPay.Size = New System.Drawing.Size(182, 16)
        Me.txtIncomeBySickPay.TabIndex = 116
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label58)
        Me.Panel23.Controls.Add(Me.Label59)
        Me.Panel23.Controls.Add(Me.txtOtherEIN)
        Me.Panel23.Location = New System.Drawing.Point(570, 288)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(190, 40)
        Me.Panel23.TabIndex = 117
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label58.Location = New System.Drawing.Point(2, 2)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(14, 14)
        Me.Label58.TabIndex = 118
        Me.Label58.Text = "h"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label59.Location = New System.Drawing.Point(18, 2)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(168, 14)
        Me.Label59.TabIndex = 119
        Me.Label59.Text = "Other EIN used this year"
        '
        'txtOtherEIN
        '
        Me.txtOtherEIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherEIN.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtOtherEIN.ReadOnly = True
        Me.txtOtherEIN.Location = New System.Drawing.Point(4, 18)
        Me.txtOtherEIN.Name = "txtOtherEIN"
        Me.txtOtherEIN.Size = New System.Drawing.Size(182, 16)
        Me.txtOtherEIN.TabIndex = 120
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label60)
        Me.Panel24.Controls.Add(Me.Label61)
        Me.Panel24.Controls.Add(Me.cbbState)
        Me.Panel24.Controls.Add(Me.txtStateId)
        Me.Panel24.Location = New System.Drawing.Point(380, 328)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(380, 40)
        Me.Panel24.TabIndex = 121
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label60.Location = New System.Drawing.Point(2, 2)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(20, 14)
        Me.Label60.TabIndex = 122
        Me.Label60.Text = "15"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label61.Location = New System.Drawing.Point(24, 2)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(352, 14)
        Me.Label61.TabIndex = 123
        Me.Label61.Text = "State / Employer's state ID number"
        '
        'cbbState
        '
        Me.cbbState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbState.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cbbState.FormattingEnabled = True
        Me.cbbState.Location = New System.Drawing.Point(4, 16)
        Me.cbbState.Name = "cbbState"
        Me.cbbState.Size = New System.Drawing.Size(60, 21)
        Me.cbbState.TabIndex = 124
        '
        'txtStateId
        '
        Me.txtStateId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateId.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateId.ReadOnly = True
        Me.txtStateId.Location = New System.Drawing.Point(68, 18)
        Me.txtStateId.Name = "txtStateId"
        Me.txtStateId.Size = New System.Drawing.Size(306, 16)
        Me.txtStateId.TabIndex = 125
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label62)
        Me.Panel25.Controls.Add(Me.Label63)
        Me.Panel25.Controls.Add(Me.txtStateWages)
        Me.Panel25.Location = New System.Drawing.Point(380, 368)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(190, 40)
        Me.Panel25.TabIndex = 126
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label62.Location = New System.Drawing.Point(2, 2)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(20, 14)
        Me.Label62.TabIndex = 127
        Me.Label62.Text = "16"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label63.Location = New System.Drawing.Point(24, 2)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(162, 14)
        Me.Label63.TabIndex = 128
        Me.Label63.Text = "State wages, tips, etc."
        '
        'txtStateWages
        '
        Me.txtStateWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateWages.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateWages.ReadOnly = True
        Me.txtStateWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateWages.Location = New System.Drawing.Point(4, 18)
        Me.txtStateWages.Name = "txtStateWages"
        Me.txtStateWages.Size = New System.Drawing.Size(182, 16)
        Me.txtStateWages.TabIndex = 129
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Label64)
        Me.Panel26.Controls.Add(Me.Label65)
        Me.Panel26.Controls.Add(Me.txtStateIncome)
        Me.Panel26.Location = New System.Drawing.Point(570, 368)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(190, 40)
        Me.Panel26.TabIndex = 130
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label64.Location = New System.Drawing.Point(2, 2)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 14)
        Me.Label64.TabIndex = 131
        Me.Label64.Text = "17"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label65.Location = New System.Drawing.Point(24, 2)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(162, 14)
        Me.Label65.TabIndex = 132
        Me.Label65.Text = "State income tax"
        '
        'txtStateIncome
        '
        Me.txtStateIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStateIncome.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtStateIncome.ReadOnly = True
        Me.txtStateIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStateIncome.Location = New System.Drawing.Point(4, 18)
        Me.txtStateIncome.Name = "txtStateIncome"
        Me.txtStateIncome.Size = New System.Drawing.Size(182, 16)
        Me.txtStateIncome.TabIndex = 133
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Label66)
        Me.Panel27.Controls.Add(Me.txtContactPerson)
        Me.Panel27.Location = New System.Drawing.Point(0, 384)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(190, 40)
        Me.Panel27.TabIndex = 134
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label66.Location = New System.Drawing.Point(2, 2)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(184, 14)
        Me.Label66.TabIndex = 135
        Me.Label66.Text = "Employer's contact person"
        '
        'txtContactPerson
        '
        Me.txtContactPerson.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContactPerson.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtContactPerson.ReadOnly = True
        Me.txtContactPerson.Location = New System.Drawing.Point(4, 18)
        Me.txtContactPerson.Name = "txtContactPerson"
        Me.txtContactPerson.Size = New System.Drawing.Size(182, 16)
        Me.txtContactPerson.TabIndex = 136
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label67)
        Me.Panel28.Controls.Add(Me.txtPhoneNum)
        Me.Panel28.Location = New System.Drawing.Point(190, 384)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(190, 40)
        Me.Panel28.TabIndex = 137
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label67.Location = New System.Drawing.Point(2, 2)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(184, 14)
        Me.Label67.TabIndex = 138
        Me.Label67.Text = "Employer's telephone number"
        '
        'txtPhoneNum
        '
        Me.txtPhoneNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhoneNum.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPhoneNum.ReadOnly = True
        Me.txtPhoneNum.Location = New System.Drawing.Point(4, 18)
        Me.txtPhoneNum.Name = "txtPhoneNum"
        Me.txtPhoneNum.Size = New System.Drawing.Size(182, 16)
        Me.txtPhoneNum.TabIndex = 139
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label68)
        Me.Panel29.Controls.Add(Me.Label69)
        Me.Panel29.Controls.Add(Me.txtLocalWages)
        Me.Panel29.Location = New System.Drawing.Point(380, 408)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(190, 40)
        Me.Panel29.TabIndex = 140
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label68.Location = New System.Drawing.Point(2, 2)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(20, 14)
        Me.Label68.TabIndex = 141
        Me.Label68.Text = "18"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label69.Location = New System.Drawing.Point(24, 2)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(162, 14)
        Me.Label69.TabIndex = 142
        Me.Label69.Text = "Local wages, tips, etc."
        '
        'txtLocalWages
        '
        Me.txtLocalWages.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalWages.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalWages.ReadOnly = True
        Me.txtLocalWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLocalWages.Location = New System.Drawing.Point(4, 18)
        Me.txtLocalWages.Name = "txtLocalWages"
        Me.txtLocalWages.Size = New System.Drawing.Size(182, 16)
        Me.txtLocalWages.TabIndex = 143
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label70)
        Me.Panel30.Controls.Add(Me.Label71)
        Me.Panel30.Controls.Add(Me.txtLocalIncome)
        Me.Panel30.Location = New System.Drawing.Point(570, 408)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(190, 40)
        Me.Panel30.TabIndex = 144
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label70.Location = New System.Drawing.Point(2, 2)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(20, 14)
        Me.Label70.TabIndex = 145
        Me.Label70.Text = "19"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label71.Location = New System.Drawing.Point(24, 2)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(162, 14)
        Me.Label71.TabIndex = 146
        Me.Label71.Text = "Local income tax"
        '
        'txtLocalIncome
        '
        Me.txtLocalIncome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalIncome.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtLocalIncome.ReadOnly = True
        Me.txtLocalIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLocalIncome.Location = New System.Drawing.Point(4, 18)
        Me.txtLocalIncome.Name = "txtLocalIncome"
        Me.txtLocalIncome.Size = New System.Drawing.Size(182, 16)
        Me.txtLocalIncome.TabIndex = 147
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label72)
        Me.Panel31.Controls.Add(Me.txtFaxNum)
        Me.Panel31.Location = New System.Drawing.Point(0, 424)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(190, 40)
        Me.Panel31.TabIndex = 148
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label72.Location = New System.Drawing.Point(2, 2)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(184, 14)
        Me.Label72.TabIndex = 149
        Me.Label72.Text = "Employer's fax number"
        '
        'txtFaxNum
        '
        Me.txtFaxNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFaxNum.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFaxNum.ReadOnly = True
        Me.txtFaxNum.Location = New System.Drawing.Point(4, 18)
        Me.txtFaxNum.Name = "txtFaxNum"
        Me.txtFaxNum.Size = New System.Drawing.Size(182, 16)
        Me.txtFaxNum.TabIndex = 150
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label73)
        Me.Panel32.Controls.Add(Me.txtEmail)
        Me.Panel32.Location = New System.Drawing.Point(190, 424)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(190, 40)
        Me.Panel32.TabIndex = 151
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label73.Location = New System.Drawing.Point(2, 2)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(184, 14)
        Me.Label73.TabIndex = 152
        Me.Label73.Text = "Employer's email address"
        '
        'txtEmail
        '
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Location = New System.Drawing.Point(4, 18)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(182, 16)
        Me.txtEmail.TabIndex = 153
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.Label74)
        Me.Panel33.Controls.Add(Me.txtOfficeOnly)
        Me.Panel33.Location = New System.Drawing.Point(380, 448)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(380, 40)
        Me.Panel33.TabIndex = 154
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label74.Location = New System.Drawing.Point(2, 2)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(374, 14)
        Me.Label74.TabIndex = 155
        Me.Label74.Text = "For Official Use Only"
        '
        'txtOfficeOnly
        '
        Me.txtOfficeOnly.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOfficeOnly.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtOfficeOnly.ReadOnly = True
        Me.txtOfficeOnly.Location = New System.Drawing.Point(4, 18)
        Me.txtOfficeOnly.Name = "txtOfficeOnly"
        Me.txtOfficeOnly.Size = New System.Drawing.Size(372, 16)
        Me.txtOfficeOnly.TabIndex = 156
        '
        'Label75
        '
        Me.Label75.Visible = False
        Me.Label75.Location = New System.Drawing.Point(0, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(1, 1)
        Me.Label75.TabIndex = 157
        '
        'Label76
        '
        Me.Label76.Visible = False
        Me.Label76.Location = New System.Drawing.Point(0, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(1, 1)
        Me.Label76.TabIndex = 158
        '
        'Label77
        '
        Me.Label77.Visible = False
        Me.Label77.Location = New System.Drawing.Point(0, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(1, 1)
        Me.Label77.TabIndex = 159
        '
        'Label78
        '
        Me.Label78.Visible = False
        Me.Label78.Location = New System.Drawing.Point(0, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(1, 1)
        Me.Label78.TabIndex = 160
        '
        'Label79
        '
        Me.Label79.Visible = False
        Me.Label79.Location = New System.Drawing.Point(0, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(1, 1)
        Me.Label79.TabIndex = 161
        '
        'Label80
        '
        Me.Label80.Visible = False
        Me.Label80.Location = New System.Drawing.Point(0, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(1, 1)
        Me.Label80.TabIndex = 162
        '
        'Label81
        '
        Me.Label81.Visible = False
        Me.Label81.Location = New System.Drawing.Point(0, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(1, 1)
        Me.Label81.TabIndex = 163
        '
        'Label82
        '
        Me.Label82.Visible = False
        Me.Label82.Location = New System.Drawing.Point(0, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(1, 1)
        Me.Label82.TabIndex = 164
        '
        'Label83
        '
        Me.Label83.Visible = False
        Me.Label83.Location = New System.Drawing.Point(0, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(1, 1)
        Me.Label83.TabIndex = 165
        '
        'Label84
        '
        Me.Label84.Visible = False
        Me.Label84.Location = New System.Drawing.Point(0, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(1, 1)
        Me.Label84.TabIndex = 166
        '
        'Label86
        '
        Me.Label86.Visible = False
        Me.Label86.Location = New System.Drawing.Point(0, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(1, 1)
        Me.Label86.TabIndex = 167
        '
        'Label87
        '
        Me.Label87.Visible = False
        Me.Label87.Location = New System.Drawing.Point(0, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(1, 1)
        Me.Label87.TabIndex = 168
        '
        'Label88
        '
        Me.Label88.Visible = False
        Me.Label88.Location = New System.Drawing.Point(0, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(1, 1)
        Me.Label88.TabIndex = 169
        '
        'Label89
        '
        Me.Label89.Visible = False
        Me.Label89.Location = New System.Drawing.Point(0, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(1, 1)
        Me.Label89.TabIndex = 170
        '
        'Label90
        '
        Me.Label90.Visible = False
        Me.Label90.Location = New System.Drawing.Point(0, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(1, 1)
        Me.Label90.TabIndex = 171
        '
        'Label91
        '
        Me.Label91.Visible = False
        Me.Label91.Location = New System.Drawing.Point(0, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(1, 1)
        Me.Label91.TabIndex = 172
        '
        'Label92
        '
        Me.Label92.Visible = False
        Me.Label92.Location = New System.Drawing.Point(0, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(1, 1)
        Me.Label92.TabIndex = 173
        '
        'Label93
        '
        Me.Label93.Visible = False
        Me.Label93.Location = New System.Drawing.Point(0, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(1, 1)
        Me.Label93.TabIndex = 174
        '
        'Label94
        '
        Me.Label94.Visible = False
        Me.Label94.Location = New System.Drawing.Point(0, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(1, 1)
        Me.Label94.TabIndex = 175
        '
        'Label95
        '
        Me.Label95.Visible = False
        Me.Label95.Location = New System.Drawing.Point(0, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(1, 1)
        Me.Label95.TabIndex = 176
        '
        'Label96
        '
        Me.Label96.Visible = False
        Me.Label96.Location = New System.Drawing.Point(0, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(1, 1)
        Me.Label96.TabIndex = 177
        '
        'Label97
        '
        Me.Label97.Visible = False
        Me.Label97.Location = New System.Drawing.Point(0, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(1, 1)
        Me.Label97.TabIndex = 178
        '
        'Label98
        '
        Me.Label98.Visible = False
        Me.Label98.Location = New System.Drawing.Point(0, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(1, 1)
        Me.Label98.TabIndex = 179
        '
        'Label99
        '
        Me.Label99.Visible = False
        Me.Label99.Location = New System.Drawing.Point(0, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(1, 1)
        Me.Label99.TabIndex = 180
        '
        'Label100
        '
        Me.Label100.Visible = False
        Me.Label100.Location = New System.Drawing.Point(0, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(1, 1)
        Me.Label100.TabIndex = 181
        '
        'Label101
        '
        Me.Label101.Visible = False
        Me.Label101.Location = New System.Drawing.Point(0, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(1, 1)
        Me.Label101.TabIndex = 182
        '
        'Label102
        '
        Me.Label102.Visible = False
        Me.Label102.Location = New System.Drawing.Point(0, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(1, 1)
        Me.Label102.TabIndex = 183
        '
        'Label103
        '
        Me.Label103.Visible = False
        Me.Label103.Location = New System.Drawing.Point(0, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(1, 1)
        Me.Label103.TabIndex = 184
        '
        'Label104
        '
        Me.Label104.Visible = False
        Me.Label104.Location = New System.Drawing.Point(0, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(1, 1)
        Me.Label104.TabIndex = 185
        '
        'Label105
        '
        Me.Label105.Visible = False
        Me.Label105.Location = New System.Drawing.Point(0, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(1, 1)
        Me.Label105.TabIndex = 186
        '
        'Label106
        '
        Me.Label106.Visible = False
        Me.Label106.Location = New System.Drawing.Point(0, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(1, 1)
        Me.Label106.TabIndex = 187
        '
        'Label107
        '
        Me.Label107.Visible = False
        Me.Label107.Location = New System.Drawing.Point(0, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(1, 1)
        Me.Label107.TabIndex = 188
        '
        'Label108
        '
        Me.Label108.Visible = False
        Me.Label108.Location = New System.Drawing.Point(0, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(1, 1)
        Me.Label108.TabIndex = 189
        '
        'Label109
        '
        Me.Label109.Visible = False
        Me.Label109.Location = New System.Drawing.Point(0, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(1, 1)
        Me.Label109.TabIndex = 190
        '
        'Label110
        '
        Me.Label110.Visible = False
        Me.Label110.Location = New System.Drawing.Point(0, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(1, 1)
        Me.Label110.TabIndex = 191
        '
        'Panel34
        '
        Me.Panel34.Visible = False
        Me.Panel34.Location = New System.Drawing.Point(0, 0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(1, 1)
        Me.Panel34.TabIndex = 192
        '
        'Panel35
        '
        Me.Panel35.Visible = False
        Me.Panel35.Location = New System.Drawing.Point(0, 0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(1, 1)
        Me.Panel35.TabIndex = 193
        '
        'Panel36
        '
        Me.Panel36.Visible = False
        Me.Panel36.Location = New System.Drawing.Point(0, 0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(1, 1)
        Me.Panel36.TabIndex = 194
        '
        'Panel37
        '
        Me.Panel37.Visible = False
        Me.Panel37.Location = New System.Drawing.Point(0, 0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(1, 1)
        Me.Panel37.TabIndex = 195
        '
        'Panel38
        '
        Me.Panel38.Visible = False
        Me.Panel38.Location = New System.Drawing.Point(0, 0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(1, 1)
        Me.Panel38.TabIndex = 196
        '
        'Panel39
        '
        Me.Panel39.Visible = False
        Me.Panel39.Location = New System.Drawing.Point(0, 0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(1, 1)
        Me.Panel39.TabIndex = 197
        '
        'IrsFormw3Uc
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
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel33)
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
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label107)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Panel34)
        Me.Controls.Add(Me.Panel35)
        Me.Controls.Add(Me.Panel36)
        Me.Controls.Add(Me.Panel37)
        Me.Controls.Add(Me.Panel38)
        Me.Controls.Add(Me.Panel39)
        Me.Name = "IrsFormw3Uc"
        Me.Size = New System.Drawing.Size(762, 500)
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
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
