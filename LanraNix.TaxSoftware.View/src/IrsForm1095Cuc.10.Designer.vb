Partial Class IrsForm1095Cuc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.Panel353.SuspendLayout()
        Me.Panel354.SuspendLayout()
        Me.Panel355.SuspendLayout()
        Me.Panel356.SuspendLayout()
        Me.Panel357.SuspendLayout()
        Me.Panel358.SuspendLayout()
        Me.Panel359.SuspendLayout()
        Me.Panel361.SuspendLayout()
        Me.Panel362.SuspendLayout()
        Me.Panel363.SuspendLayout()
        Me.Panel364.SuspendLayout()
        Me.Panel365.SuspendLayout()
        Me.Panel366.SuspendLayout()
        Me.Panel367.SuspendLayout()
        Me.Panel368.SuspendLayout()
        Me.Panel369.SuspendLayout()
        Me.Panel370.SuspendLayout()
        Me.Panel371.SuspendLayout()
        Me.Panel372.SuspendLayout()
        Me.Panel373.SuspendLayout()
        Me.Panel374.SuspendLayout()
        Me.Panel375.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel63.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.Panel65.SuspendLayout()
        Me.Panel66.SuspendLayout()
        Me.Panel68.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel70.SuspendLayout()
        Me.Panel71.SuspendLayout()
        Me.Panel72.SuspendLayout()
        Me.Panel73.SuspendLayout()
        Me.Panel74.SuspendLayout()
        Me.Panel75.SuspendLayout()
        Me.Panel76.SuspendLayout()
        Me.Panel77.SuspendLayout()
        Me.Panel78.SuspendLayout()
        Me.Panel79.SuspendLayout()
        Me.Panel80.SuspendLayout()
        Me.Panel81.SuspendLayout()
        Me.Panel82.SuspendLayout()
        Me.Panel85.SuspendLayout()
        Me.Panel86.SuspendLayout()
        Me.Panel87.SuspendLayout()
        Me.Panel88.SuspendLayout()
        Me.Panel89.SuspendLayout()
        Me.Panel90.SuspendLayout()
        Me.Panel206.SuspendLayout()
        Me.Panel207.SuspendLayout()
        Me.Panel208.SuspendLayout()
        Me.Panel209.SuspendLayout()
        Me.Panel210.SuspendLayout()
        Me.Panel211.SuspendLayout()
        Me.Panel212.SuspendLayout()
        Me.Panel213.SuspendLayout()
        Me.Panel214.SuspendLayout()
        Me.Panel216.SuspendLayout()
        Me.Panel217.SuspendLayout()
        Me.Panel218.SuspendLayout()
        Me.Panel219.SuspendLayout()
        Me.Panel220.SuspendLayout()
        Me.Panel221.SuspendLayout()
        Me.Panel222.SuspendLayout()
        Me.Panel223.SuspendLayout()
        Me.Panel224.SuspendLayout()
        Me.Panel225.SuspendLayout()
        Me.Panel226.SuspendLayout()
        Me.Panel227.SuspendLayout()
        Me.Panel228.SuspendLayout()
        Me.Panel229.SuspendLayout()
        Me.Panel230.SuspendLayout()
        Me.Panel232.SuspendLayout()
        Me.Panel233.SuspendLayout()
        Me.Panel234.SuspendLayout()
        Me.Panel235.SuspendLayout()
        Me.Panel236.SuspendLayout()
        Me.Panel237.SuspendLayout()
        Me.Panel238.SuspendLayout()
        Me.Panel239.SuspendLayout()
        Me.Panel240.SuspendLayout()
        Me.Panel241.SuspendLayout()
        Me.Panel242.SuspendLayout()
        Me.Panel243.SuspendLayout()
        Me.Panel244.SuspendLayout()
        Me.Panel245.SuspendLayout()
        Me.Panel246.SuspendLayout()
        Me.Panel248.SuspendLayout()
        Me.Panel249.SuspendLayout()
        Me.Panel250.SuspendLayout()
        Me.Panel251.SuspendLayout()
        Me.Panel252.SuspendLayout()
        Me.Panel253.SuspendLayout()
        Me.Panel254.SuspendLayout()
        Me.Panel255.SuspendLayout()
        Me.Panel256.SuspendLayout()
        Me.Panel257.SuspendLayout()
        Me.Panel258.SuspendLayout()
        Me.Panel259.SuspendLayout()
        Me.Panel260.SuspendLayout()
        Me.Panel261.SuspendLayout()
        Me.Panel262.SuspendLayout()
        Me.Panel263.SuspendLayout()
        Me.Panel264.SuspendLayout()
        Me.Panel265.SuspendLayout()
        Me.Panel266.SuspendLayout()
        Me.Panel267.SuspendLayout()
        Me.Panel268.SuspendLayout()
        Me.Panel269.SuspendLayout()
        Me.Panel270.SuspendLayout()
        Me.Panel271.SuspendLayout()
        Me.Panel272.SuspendLayout()
        Me.Panel273.SuspendLayout()
        Me.Panel274.SuspendLayout()
        Me.Panel275.SuspendLayout()
        Me.Panel276.SuspendLayout()
        Me.Panel277.SuspendLayout()
        Me.Panel278.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 19)
        Me.Label6.TabIndex = 1850
        Me.Label6.Text = "Form 1095-C"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(150, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(407, 18)
        Me.Label3.TabIndex = 1851
        Me.Label3.Text = "Employer-Provided Health Insurance Offer and Coverage"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(4, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 24)
        Me.Label2.TabIndex = 1852
        Me.Label2.Text = "Department of the Treasury" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Internal Revenue Service"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label8.Location = New System.Drawing.Point(660, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(89, 13)
        Me.Label8.TabIndex = 1853
        Me.Label8.Text = "OMB No. 1545-2251"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label19.Location = New System.Drawing.Point(150, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(263, 13)
        Me.Label19.TabIndex = 1854
        Me.Label19.Text = "Do not attach to your tax return. Keep for your records."
        '
        'lblFormYear
        '
        Me.lblFormYear.AutoSize = True
        Me.lblFormYear.BackColor = System.Drawing.Color.Transparent
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormYear.Location = New System.Drawing.Point(660, 18)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.Size = New System.Drawing.Size(52, 22)
        Me.lblFormYear.TabIndex = 1855
        Me.lblFormYear.Text = "2019"
        '
        'chkIsVoid
        '
        Me.chkIsVoid.AutoSize = True
        Me.chkIsVoid.Enabled = False
        Me.chkIsVoid.Location = New System.Drawing.Point(440, 29)
        Me.chkIsVoid.Name = "chkIsVoid"
        Me.chkIsVoid.Size = New System.Drawing.Size(15, 14)
        Me.chkIsVoid.TabIndex = 1856
        Me.chkIsVoid.UseVisualStyleBackColor = True
        '
        'chkIsCorrected
        '
        Me.chkIsCorrected.AutoSize = True
        Me.chkIsCorrected.Location = New System.Drawing.Point(530, 29)
        Me.chkIsCorrected.Name = "chkIsCorrected"
        Me.chkIsCorrected.Size = New System.Drawing.Size(15, 14)
        Me.chkIsCorrected.TabIndex = 1857
        Me.chkIsCorrected.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(457, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 14)
        Me.Label4.TabIndex = 1858
        Me.Label4.Text = "VOID"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.Location = New System.Drawing.Point(547, 29)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(78, 14)
        Me.Label36.TabIndex = 1859
        Me.Label36.Text = "CORRECTED"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(3, 50)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(762, 405)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.Label101)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtFederalNum)
        Me.TabPage1.Controls.Add(Me.txtFilerName)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.txtTaxpayerNo)
        Me.TabPage1.Controls.Add(Me.txtStartMonth)
        Me.TabPage1.Controls.Add(Me.Panel120)
        Me.TabPage1.Controls.Add(Me.Panel121)
        Me.TabPage1.Controls.Add(Me.Panel122)
        Me.TabPage1.Controls.Add(Me.Panel123)
        Me.TabPage1.Controls.Add(Me.Panel124)
        Me.TabPage1.Controls.Add(Me.Panel125)
        Me.TabPage1.Controls.Add(Me.Panel126)
        Me.TabPage1.Controls.Add(Me.Panel127)
        Me.TabPage1.Controls.Add(Me.Panel128)
        Me.TabPage1.Controls.Add(Me.Panel129)
        Me.TabPage1.Controls.Add(Me.Panel130)
        Me.TabPage1.Controls.Add(Me.Panel131)
        Me.TabPage1.Controls.Add(Me.Panel108)
        Me.TabPage1.Controls.Add(Me.Panel109)
        Me.TabPage1.Controls.Add(Me.Panel110)
        Me.TabPage1.Controls.Add(Me.Panel111)
        Me.TabPage1.Controls.Add(Me.Panel112)
        Me.TabPage1.Controls.Add(Me.Panel113)
        Me.TabPage1.Controls.Add(Me.Panel114)
        Me.TabPage1.Controls.Add(Me.Panel115)
        Me.TabPage1.Controls.Add(Me.Panel116)
        Me.TabPage1.Controls.Add(Me.Panel117)
        Me.TabPage1.Controls.Add(Me.Panel118)
        Me.TabPage1.Controls.Add(Me.Panel119)
        Me.TabPage1.Controls.Add(Me.Panel105)
        Me.TabPage1.Controls.Add(Me.Panel106)
        Me.TabPage1.Controls.Add(Me.Panel107)
        Me.TabPage1.Controls.Add(Me.Panel102)
        Me.TabPage1.Controls.Add(Me.Panel103)
        Me.TabPage1.Controls.Add(Me.Panel104)
        Me.TabPage1.Controls.Add(Me.Panel99)
        Me.TabPage1.Controls.Add(Me.Panel100)
        Me.TabPage1.Controls.Add(Me.Panel101)
        Me.TabPage1.Controls.Add(Me.Panel98)
        Me.TabPage1.Controls.Add(Me.Panel97)
        Me.TabPage1.Controls.Add(Me.Panel96)
        Me.TabPage1.Controls.Add(Me.Panel95)
        Me.TabPage1.Controls.Add(Me.Panel94)
        Me.TabPage1.Controls.Add(Me.Panel93)
        Me.TabPage1.Controls.Add(Me.Panel27)
        Me.TabPage1.Controls.Add(Me.Panel84)
        Me.TabPage1.Controls.Add(Me.Panel91)
        Me.TabPage1.Controls.Add(Me.Panel92)
        Me.TabPage1.Controls.Add(Me.Panel13)
        Me.TabPage1.Controls.Add(Me.Panel14)
        Me.TabPage1.Controls.Add(Me.Panel16)
        Me.TabPage1.Controls.Add(Me.Panel18)
        Me.TabPage1.Controls.Add(Me.Panel6)
        Me.TabPage1.Controls.Add(Me.Panel11)
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressZip)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressState)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressCity)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.txtFilerPhone)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressLine1)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressLine2)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressZip)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressState)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressCity)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressLine2)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressLine1)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.txtRecipientNameSuffix)
        Me.TabPage1.Controls.Add(Me.txtRecipientNameFirst)
        Me.TabPage1.Controls.Add(Me.txtRecipientNameLast)
        Me.TabPage1.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(754, 379)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "                         Part I and Part II                         "
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label101.Location = New System.Drawing.Point(50, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(59, 14)
        Me.Label101.TabIndex = 1412
        Me.Label101.Text = "Employee"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(100, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 14)
        Me.Label21.TabIndex = 1408
        Me.Label21.Text = "1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 15)
        Me.Label5.TabIndex = 1413
        Me.Label5.Text = "Part I"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.AcceptsReturn = True
        Me.txtFederalNum.BackColor = System.Drawing.Color.White
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFederalNum.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFederalNum.Location = New System.Drawing.Point(528, 30)
        Me.txtFederalNum.MaxLength = 11
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Size = New System.Drawing.Size(150, 14)
        Me.txtFederalNum.TabIndex = 389
        Me.txtFederalNum.TabStop = False
        Me.txtFederalNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFilerName
        '
        Me.txtFilerName.AcceptsReturn = True
        Me.txtFilerName.BackColor = System.Drawing.Color.White
        Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerName.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerName.Location = New System.Drawing.Point(120, 146)
        Me.txtFilerName.MaxLength = 0
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Size = New System.Drawing.Size(360, 14)
        Me.txtFilerName.TabIndex = 348
        Me.txtFilerName.TabStop = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label34.Location = New System.Drawing.Point(420, 231)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(200, 14)
        Me.Label34.TabIndex = 1779
        Me.Label34.Text = "Plan Start Month (enter 2-digit number):"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.AcceptsReturn = True
        Me.txtTaxpayerNo.BackColor = System.Drawing.Color.White
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTaxpayerNo.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(528, 146)
        Me.txtTaxpayerNo.MaxLength = 11
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(150, 14)
        Me.txtTaxpayerNo.TabIndex = 398
        Me.txtTaxpayerNo.TabStop = False
        Me.txtTaxpayerNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStartMonth
        '
        Me.txtStartMonth.AcceptsReturn = True
        Me.txtStartMonth.BackColor = System.Drawing.Color.White
        Me.txtStartMonth.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStartMonth.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStartMonth.Location = New System.Drawing.Point(628, 230)
        Me.txtStartMonth.MaxLength = 2
        Me.txtStartMonth.Name = "txtStartMonth"
        Me.txtStartMonth.Size = New System.Drawing.Size(30, 14)
        Me.txtStartMonth.TabIndex = 0
        Me.txtStartMonth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel120
        '
        Me.Panel120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel120.Controls.Add(Me.cbbSection4980hDec)
        Me.Panel120.Location = New System.Drawing.Point(703, 331)
        Me.Panel120.Name = "Panel120"
        Me.Panel120.Size = New System.Drawing.Size(48, 45)
        Me.Panel120.TabIndex = 39
        '
        'cbbSection4980hDec
        '
        Me.cbbSection4980hDec.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hDec.FormattingEnabled = True
        Me.cbbSection4980hDec.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hDec.Location = New System.Drawing.Point(3, 10)
        Me.cbbSection4980hDec.MaxDropDownItems = 15
        Me.cbbSection4980hDec.Name = "cbbSection4980hDec"
        Me.cbbSection4980hDec.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hDec.TabIndex = 0
        '
        'Panel121
        '
        Me.Panel121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel121.Controls.Add(Me.txtContributionDec)
        Me.Panel121.Location = New System.Drawing.Point(703, 297)
        Me.Panel121.Name = "Panel121"
        Me.Panel121.Size = New System.Drawing.Size(48, 35)
        Me.Panel121.TabIndex = 26
        '
        'txtContributionDec
        '
        Me.txtContributionDec.AcceptsReturn = True
        Me.txtContributionDec.BackColor = System.Drawing.Color.White
        Me.txtContributionDec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionDec.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtContributionDec.Location = New System.Drawing.Point(2, 9)
        Me.txtContributionDec.MaxLength = 8
        Me.txtContributionDec.Name = "txtContributionDec"
        Me.txtContributionDec.Size = New System.Drawing.Size(42, 14)
        Me.txtContributionDec.TabIndex = 0
        Me.txtContributionDec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel122
        '
        Me.Panel122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel122.Controls.Add(Me.cbbCoverageDec)
        Me.Panel122.Location = New System.Drawing.Point(703, 263)
        Me.Panel122.Name = "Panel122"
        Me.Panel122.Size = New System.Drawing.Size(48, 35)
        Me.Panel122.TabIndex = 13
        '
        'cbbCoverageDec
        '
        Me.cbbCoverageDec.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageDec.FormattingEnabled = True
        Me.cbbCoverageDec.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageDec.Location = New System.Drawing.Point(3, 5)
        Me.cbbCoverageDec.MaxDropDownItems = 15
        Me.cbbCoverageDec.Name = "cbbCoverageDec"
        Me.cbbCoverageDec.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageDec.TabIndex = 0
        '
        'Panel123
        '
        Me.Panel123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel123.Controls.Add(Me.cbbSection4980hNov)
        Me.Panel123.Location = New System.Drawing.Point(656, 331)
        Me.Panel123.Name = "Panel123"
        Me.Panel123.Size = New System.Drawing.Size(48, 45)
        Me.Panel123.TabIndex = 38
        '
        'cbbSection4980hNov
        '
        Me.cbbSection4980hNov.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hNov.FormattingEnabled = True
        Me.cbbSection4980hNov.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hNov.Location = New System.Drawing.Point(3, 10)
        Me.cbbSection4980hNov.MaxDropDownItems = 15
        Me.cbbSection4980hNov.Name = "cbbSection4980hNov"
        Me.cbbSection4980hNov.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hNov.TabIndex = 0
        '
        'Panel124
        '
        Me.Panel124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel124.Controls.Add(Me.txtContributionNov)
        Me.Panel124.Location = New System.Drawing.Point(656, 297)
        Me.Panel124.Name = "Panel124"
        Me.Panel124.Size = New System.Drawing.Size(48, 35)
        Me.Panel124.TabIndex = 25
        '
        'txtContributionNov
        '
        Me.txtContributionNov.AcceptsReturn = True
        Me.txtContributionNov.BackColor = System.Drawing.Color.White
        Me.txtContributionNov.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionNov.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtContributionNov.Location = New System.Drawing.Point(2, 9)
        Me.txtContributionNov.MaxLength = 8
        Me.txtContributionNov.Name = "txtContributionNov"
        Me.txtContributionNov.Size = New System.Drawing.Size(42, 14)
        Me.txtContributionNov.TabIndex = 0
        Me.txtContributionNov.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel125
        '
        Me.Panel125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel125.Controls.Add(Me.cbbCoverageNov)
        Me.Panel125.Location = New System.Drawing.Point(656, 263)
        Me.Panel125.Name = "Panel125"
        Me.Panel125.Size = New System.Drawing.Size(48, 35)
        Me.Panel125.TabIndex = 12
        '
        'cbbCoverageNov
        '
        Me.cbbCoverageNov.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageNov.FormattingEnabled = True
        Me.cbbCoverageNov.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageNov.Location = New System.Drawing.Point(3, 5)
        Me.cbbCoverageNov.MaxDropDownItems = 15
        Me.cbbCoverageNov.Name = "cbbCoverageNov"
        Me.cbbCoverageNov.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageNov.TabIndex = 0
        '
        'Panel126
        '
        Me.Panel126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel126.Controls.Add(Me.cbbSection4980hOct)
        Me.Panel126.Location = New System.Drawing.Point(609, 331)
        Me.Panel126.Name = "Panel126"
        Me.Panel126.Size = New System.Drawing.Size(48, 45)
        Me.Panel126.TabIndex = 37
        '
        'cbbSection4980hOct
        '
        Me.cbbSection4980hOct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hOct.FormattingEnabled = True
        Me.cbbSection4980hOct.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hOct.Location = New System.Drawing.Point(3, 10)
        Me.cbbSection4980hOct.MaxDropDownItems = 15
        Me.cbbSection4980hOct.Name = "cbbSection4980hOct"
        Me.cbbSection4980hOct.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hOct.TabIndex = 0
        '
        'Panel127
        '
        Me.Panel127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel127.Controls.Add(Me.txtContributionOct)
        Me.Panel127.Location = New System.Drawing.Point(609, 297)
        Me.Panel127.Name = "Panel127"
        Me.Panel127.Size = New System.Drawing.Size(48, 35)
        Me.Panel127.TabIndex = 24
        '
        'txtContributionOct
        '
        Me.txtContributionOct.AcceptsReturn = True
        Me.txtContributionOct.BackColor = System.Drawing.Color.White
        Me.txtContributionOct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionOct.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtContributionOct.Location = New System.Drawing.Point(2, 9)
        Me.txtContributionOct.MaxLength = 8
        Me.txtContributionOct.Name = "txtContributionOct"
        Me.txtContributionOct.Size = New System.Drawing.Size(42, 14)
        Me.txtContributionOct.TabIndex = 0
        Me.txtContributionOct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel128
        '
        Me.Panel128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel128.Controls.Add(Me.cbbCoverageOct)
        Me.Panel128.Location = New System.Drawing.Point(609, 263)
        Me.Panel128.Name = "Panel128"
        Me.Panel128.Size = New System.Drawing.Size(48, 35)
        Me.Panel128.TabIndex = 11
        '
        'cbbCoverageOct
        '
        Me.cbbCoverageOct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageOct.FormattingEnabled = True
        Me.cbbCoverageOct.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageOct.Location = New System.Drawing.Point(3, 5)
        Me.cbbCoverageOct.MaxDropDownItems = 15
        Me.cbbCoverageOct.Name = "cbbCoverageOct"
        Me.cbbCoverageOct.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageOct.TabIndex = 0
        '
        'Panel129
        '
        Me.Panel129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel129.Controls.Add(Me.cbbSection4980hSep)
        Me.Panel129.Location = New System.Drawing.Point(562, 331)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(48, 45)
        Me.Panel129.TabIndex = 36
        '
        'cbbSection4980hSep
        '
        Me.cbbSection4980hSep.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hSep.FormattingEnabled = True
        Me.cbbSection4980hSep.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hSep.Location = New System.Drawing.Point(3, 10)
        Me.cbbSection4980hSep.MaxDropDownItems = 15
        Me.cbbSection4980hSep.Name = "cbbSection4980hSep"
        Me.cbbSection4980hSep.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hSep.TabIndex = 0
        '
        'Panel130
        '
        Me.Panel130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel130.Controls.Add(Me.txtContributionSep)
        Me.Panel130.Location = New System.Drawing.Point(562, 297)
        Me.Panel130.Name = "Panel130"
        Me.Panel130.Size = New System.Drawing.Size(48, 35)
        Me.Panel130.TabIndex = 23
        '
        'txtContributionSep
        '
        Me.txtContributionSep.AcceptsReturn = True
        Me.txtContributionSep.BackColor = System.Drawing.Color.White
        Me.txtContributionSep.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionSep.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtContributionSep.Location = New System.Drawing.Point(2, 9)
        Me.txtContributionSep.MaxLength = 8
        Me.txtContributionSep.Name = "txtContributionSep"
        Me.txtContributionSep.Size = New System.Drawing.Size(42, 14)
        Me.txtContributionSep.TabIndex = 0
        Me.txtContributionSep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel131
        '
        Me.Panel131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel131.Controls.Add(Me.cbbCoverageSep)
        Me.Panel131.Location = New System.Drawing.Point(562, 263)
        Me.Panel131.Name = "Panel131"
        Me.Panel131.Size = New System.Drawing.Size(48, 35)
        Me.Panel131.TabIndex = 10
        '
        'cbbCoverageSep
        '
        Me.cbbCoverageSep.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageSep.FormattingEnabled = True
        Me.cbbCoverageSep.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageSep.Location = New System.Drawing.Point(3, 5)
        Me.cbbCoverageSep.MaxDropDownItems = 15
        Me.cbbCoverageSep.Name = "cbbCoverageSep"
        Me.cbbCoverageSep.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageSep.TabIndex = 0
        '
        'Panel108
        '
        Me.Panel108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel108.Controls.Add(Me.cbbSection4980hAug)
        Me.Panel108.Location = New System.Drawing.Point(515, 331)
        Me.Panel108.Name = "Panel108"
        Me.Panel108.Size = New System.Drawing.Size(48, 45)
        Me.Panel108.TabIndex = 35
        '
        'cbbSection4980hAug
        '
        Me.cbbSection4980hAug.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hAug.FormattingEnabled = True
        Me.cbbSection4980hAug.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hAug.Location = New System.Drawing.Point(3, 10)
        Me.cbbSection4980hAug.MaxDropDownItems = 15
        Me.cbbSection4980hAug.Name = "cbbSection4980hAug"
        Me.cbbSection4980hAug.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hAug.TabIndex = 0
        '
        'Panel109
        '
        Me.Panel109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel109.Controls.Add(Me.txtContributionAug)
        Me.Panel109.Location = New System.Drawing.Point(515, 297)
        Me.Panel109.Name = "Panel109"
        Me.Panel109.Size = New System.Drawing.Size(48, 35)
        Me.Panel109.TabIndex = 22
        '
        'txtContributionAug
        '
        Me.txtContributionAug.AcceptsReturn = True
        Me.txtContributionAug.BackColor = System.Drawing.Color.White
        Me.txtContributionAug.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionAug.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtContributionAug.Location = New System.Drawing.Point(2, 9)
        Me.txtContributionAug.MaxLength = 8
        Me.txtContributionAug.Name = "txtContributionAug"
        Me.txtContributionAug.Size = New System.Drawing.Size(42, 14)
        Me.txtContributionAug.TabIndex = 0
        Me.txtContributionAug.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel110
        '
        Me.Panel110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel110.Controls.Add(Me.cbbCoverageAug)
        Me.Panel110.Location = New System.Drawing.Point(515, 263)
        Me.Panel110.Name = "Panel110"
        Me.Panel110.Size = New System.Drawing.Size(48, 35)
        Me.Panel110.TabIndex = 9
        '
        'cbbCoverageAug
        '
        Me.cbbCoverageAug.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageAug.FormattingEnabled = True
        Me.cbbCoverageAug.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageAug.Location = New System.Drawing.Point(3, 5)
        Me.cbbCoverageAug.MaxDropDownItems = 15
        Me.cbbCoverageAug.Name = "cbbCoverageAug"
        Me.cbbCoverageAug.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageAug.TabIndex = 0
        '
        'Panel111
        '
        Me.Panel111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel111.Controls.Add(Me.cbbSection4980hJuly)
        Me.Panel111.Location = New System.Drawing.Point(468, 331)
        Me.Panel111.Name = "Panel111"
        Me.Panel111.Size = New System.Drawing.Size(48, 45)
        Me.Panel111.TabIndex = 34
        '
        'cbbSection4980hJuly
        '
        Me.cbbSection4980hJuly.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hJuly.FormattingEnabled = True
        Me.cbbSection4980hJuly.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hJuly.Location = New System.Drawing.Point(3, 10)
        Me.cbbSection4980hJuly.MaxDropDownItems = 15
        Me.cbbSection4980hJuly.Name = "cbbSection4980hJuly"
        Me.cbbSection4980hJuly.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hJuly.TabIndex = 0
        '
        'Panel112
        '
        Me.Panel112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel112.Controls.Add(Me.txtContributionJuly)
        Me.Panel112.Location = New System.Drawing.Point(468, 297)
        Me.Panel112.Name = "Panel112"
        Me.Panel112.Size = New System.Drawing.Size(48, 35)
        Me.Panel112.TabIndex = 21
        '
        'txtContributionJuly
        '
        Me.txtContributionJuly.AcceptsReturn = True
        Me.txtContributionJuly.BackColor = System.Drawing.Color.White
        Me.txtContributionJuly.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionJuly.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtContributionJuly.Location = New System.Drawing.Point(2, 9)
        Me.txtContributionJuly.MaxLength = 8
        Me.txtContributionJuly.Name = "txtContributionJuly"
        Me.txtContributionJuly.Size = New System.Drawing.Size(42, 14)
        Me.txtContributionJuly.TabIndex = 0
        Me.txtContributionJuly.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel113
        '
        Me.Panel113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel113.Controls.Add(Me.cbbCoverageJuly)
        Me.Panel113.Location = New System.Drawing.Point(468, 263)
        Me.Panel113.Name = "Panel113"
        Me.Panel113.Size = New System.Drawing.Size(48, 35)
        Me.Panel113.TabIndex = 8
        '
        'cbbCoverageJuly
        '
        Me.cbbCoverageJuly.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageJuly.FormattingEnabled = True
        Me.cbbCoverageJuly.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageJuly.Location = New System.Drawing.Point(3, 5)
        Me.cbbCoverageJuly.MaxDropDownItems = 15
        Me.cbbCoverageJuly.Name = "cbbCoverageJuly"
        Me.cbbCoverageJuly.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageJuly.TabIndex = 0
        '
        'Panel114
        '
        Me.Panel114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel114.Controls.Add(Me.cbbSection4980hJune)
        Me.Panel114.Location = New System.Drawing.Point(421, 331)
        Me.Panel114.Name = "Panel114"
        Me.Panel114.Size = New System.Drawing.Size(48, 45)
        Me.Panel114.TabIndex = 33
        '
        'cbbSection4980hJune
        '
        Me.cbbSection4980hJune.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hJune.FormattingEnabled = True
        Me.cbbSection4980hJune.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hJune.Location = New System.Drawing.Point(3, 10)
        Me.cbbSection4980hJune.MaxDropDownItems = 15
        Me.cbbSection4980hJune.Name = "cbbSection4980hJune"
        Me.cbbSection4980hJune.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hJune.TabIndex = 0
        '
        'Panel115
        '
        Me.Panel115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel115.Controls.Add(Me.txtContributionJune)
        Me.Panel115.Location = New System.Drawing.Point(421, 297)
        Me.Panel115.Name = "Panel115"
        Me.Panel115.Size = New System.Drawing.Size(48, 35)
        Me.Panel115.TabIndex = 20
        '
        'txtContributionJune
        '
        Me.txtContributionJune.AcceptsReturn = True
        Me.txtContributionJune.BackColor = System.Drawing.Color.White
        Me.txtContributionJune.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionJune.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtContributionJune.Location = New System.Drawing.Point(2, 9)
        Me.txtContributionJune.MaxLength = 8
        Me.txtContributionJune.Name = "txtContributionJune"
        Me.txtContributionJune.Size = New System.Drawing.Size(42, 14)
        Me.txtContributionJune.TabIndex = 0
        Me.txtContributionJune.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel116
        '
        Me.Panel116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel116.Controls.Add(Me.cbbCoverageJune)
        Me.Panel116.Location = New System.Drawing.Point(421, 263)
        Me.Panel116.Name = "Panel116"
        Me.Panel116.Size = New System.Drawing.Size(48, 35)
        Me.Panel116.TabIndex = 7
        '
        'cbbCoverageJune
        '
        Me.cbbCoverageJune.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageJune.FormattingEnabled = True
        Me.cbbCoverageJune.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageJune.Location = New System.Drawing.Point(3, 5)
        Me.cbbCoverageJune.MaxDropDownItems = 15
        Me.cbbCoverageJune.Name = "cbbCoverageJune"
        Me.cbbCoverageJune.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageJune.TabIndex = 0
        '
        'Panel117
        '
        Me.Panel117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel117.Controls.Add(Me.cbbSection4980hMay)
        Me.Panel117.Location = New System.Drawing.Point(374, 331)
        Me.Panel117.Name = "Panel117"
        Me.Panel117.Size = New System.Drawing.Size(48, 45)
        Me.Panel117.TabIndex = 32
        '
        'cbbSection4980hMay
        '
        Me.cbbSection4980hMay.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hMay.FormattingEnabled = True
        Me.cbbSection4980hMay.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hMay.Location = New System.Drawing.Point(3, 10)
        Me.cbbSection4980hMay.MaxDropDownItems = 15
        Me.cbbSection4980hMay.Name = "cbbSection4980hMay"
        Me.cbbSection4980hMay.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hMay.TabIndex = 0
        '
        'Panel118
        '
        Me.Panel118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel118.Controls.Add(Me.txtContributionMay)
        Me.Panel118.Location = New System.Drawing.Point(374, 297)
        Me.Panel118.Name = "Panel118"
        Me.Panel118.Size = New System.Drawing.Size(48, 35)
        Me.Panel118.TabIndex = 19
        '
        'txtContributionMay
        '
        Me.txtContributionMay.AcceptsReturn = True
        Me.txtContributionMay.BackColor = System.Drawing.Color.White
        Me.txtContributionMay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionMay.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtContributionMay.Location = New System.Drawing.Point(2, 9)
        Me.txtContributionMay.MaxLength = 8
        Me.txtContributionMay.Name = "txtContributionMay"
        Me.txtContributionMay.Size = New System.Drawing.Size(42, 14)
        Me.txtContributionMay.TabIndex = 0
        Me.txtContributionMay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel119
        '
        Me.Panel119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel119.Controls.Add(Me.cbbCoverageMay)
        Me.Panel119.Location = New System.Drawing.Point(374, 263)
        Me.Panel119.Name = "Panel119"
        Me.Panel119.Size = New System.Drawing.Size(48, 35)
        Me.Panel119.TabIndex = 6
        '
        'cbbCoverageMay
        '
        Me.cbbCoverageMay.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageMay.FormattingEnabled = True
        Me.cbbCoverageMay.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageMay.Location = New System.Drawing.Point(3, 5)
        Me.cbbCoverageMay.MaxDropDownItems = 15
        Me.cbbCoverageMay.Name = "cbbCoverageMay"
        Me.cbbCoverageMay.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageMay.TabIndex = 0
        '
        'Panel105
        '
        Me.Panel105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel105.Controls.Add(Me.cbbSection4980hApril)
        Me.Panel105.Location = New System.Drawing.Point(327, 331)
        Me.Panel105.Name = "Panel105"
        Me.Panel105.Size = New System.Drawing.Size(48, 45)
        Me.Panel105.TabIndex = 31
        '
        'cbbSection4980hApril
        '
        Me.cbbSection4980hApril.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hApril.FormattingEnabled = True
        Me.cbbSection4980hApril.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hApril.Location = New System.Drawing.Point(3, 10)
        Me.cbbSection4980hApril.MaxDropDownItems = 15
        Me.cbbSection4980hApril.Name = "cbbSection4980hApril"
        Me.cbbSection4980hApril.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hApril.TabIndex = 0
        '
        'Panel106
        '
        Me.Panel106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel106.Controls.Add(Me.txtContributionApril)
        Me.Panel106.Location = New System.Drawing.Point(327, 297)
        Me.Panel106.Name = "Panel106"
        Me.Panel106.Size = New System.Drawing.Size(48, 35)
        Me.Panel106.TabIndex = 18
        '
        'txtContributionApril
        '
        Me.txtContributionApril.AcceptsReturn = True
        Me.txtContributionApril.BackColor = System.Drawing.Color.White
        Me.txtContributionApril.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionApril.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtContributionApril.Location = New System.Drawing.Point(2, 9)
        Me.txtContributionApril.MaxLength = 8
        Me.txtContributionApril.Name = "txtContributionApril"
        Me.txtContributionApril.Size = New System.Drawing.Size(42, 14)
        Me.txtContributionApril.TabIndex = 0
        Me.txtContributionApril.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel107
        '
        Me.Panel107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel107.Controls.Add(Me.cbbCoverageApril)
        Me.Panel107.Location = New System.Drawing.Point(327, 263)
        Me.Panel107.Name = "Panel107"
        Me.Panel107.Size = New System.Drawing.Size(48, 35)
        Me.Panel107.TabIndex = 5
        '
        'cbbCoverageApril
        '
        Me.cbbCoverageApril.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageApril.FormattingEnabled = True
        Me.cbbCoverageApril.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageApril.Location = New System.Drawing.Point(3, 5)
        Me.cbbCoverageApril.MaxDropDownItems = 15
        Me.cbbCoverageApril.Name = "cbbCoverageApril"
        Me.cbbCoverageApril.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageApril.TabIndex = 0
        '
        'Panel102
        '
        Me.Panel102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel102.Controls.Add(Me.cbbSection4980hMar)
        Me.Panel102.Location = New System.Drawing.Point(280, 331)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(48, 45)
        Me.Panel102.TabIndex = 30
        '
        'cbbSection4980hMar
        '
        Me.cbbSection4980hMar.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hMar.FormattingEnabled = True
        Me.cbbSection4980hMar.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hMar.Location = New System.Drawing.Point(3, 10)
        Me.cbbSection4980hMar.MaxDropDownItems = 15
        Me.cbbSection4980hMar.Name = "cbbSection4980hMar"
        Me.cbbSection4980hMar.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hMar.TabIndex = 0
        '
        'Panel103
        '
        Me.Panel103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel103.Controls.Add(Me.txtContributionMar)
        Me.Panel103.Location = New System.Drawing.Point(280, 297)
        Me.Panel103.Name = "Panel103"
        Me.Panel103.Size = New System.Drawing.Size(48, 35)
        Me.Panel103.TabIndex = 17
        '
        'txtContributionMar
        '
        Me.txtContributionMar.AcceptsReturn = True
        Me.txtContributionMar.BackColor = System.Drawing.Color.White
        Me.txtContributionMar.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionMar.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtContributionMar.Location = New System.Drawing.Point(2, 9)
        Me.txtContributionMar.MaxLength = 8
        Me.txtContributionMar.Name = "txtContributionMar"
        Me.txtContributionMar.Size = New System.Drawing.Size(42, 14)
        Me.txtContributionMar.TabIndex = 0
        Me.txtContributionMar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel104
        '
        Me.Panel104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel104.Controls.Add(Me.cbbCoverageMar)
        Me.Panel104.Location = New System.Drawing.Point(280, 263)
        Me.Panel104.Name = "Panel104"
        Me.Panel104.Size = New System.Drawing.Size(48, 35)
        Me.Panel104.TabIndex = 4
        '
        'cbbCoverageMar
        '
        Me.cbbCoverageMar.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageMar.FormattingEnabled = True
        Me.cbbCoverageMar.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageMar.Location = New System.Drawing.Point(3, 5)
        Me.cbbCoverageMar.MaxDropDownItems = 15
        Me.cbbCoverageMar.Name = "cbbCoverageMar"
        Me.cbbCoverageMar.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageMar.TabIndex = 0
        '
        'Panel99
        '
        Me.Panel99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel99.Controls.Add(Me.cbbSection4980hFeb)
        Me.Panel99.Location = New System.Drawing.Point(233, 331)
        Me.Panel99.Name = "Panel99"
        Me.Panel99.Size = New System.Drawing.Size(48, 45)
        Me.Panel99.TabIndex = 29
        '
        'cbbSection4980hFeb
        '
        Me.cbbSection4980hFeb.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hFeb.FormattingEnabled = True
        Me.cbbSection4980hFeb.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hFeb.Location = New System.Drawing.Point(3, 10)
        Me.cbbSection4980hFeb.MaxDropDownItems = 15
        Me.cbbSection4980hFeb.Name = "cbbSection4980hFeb"
        Me.cbbSection4980hFeb.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hFeb.TabIndex = 0
        '
        'Panel100
        '
        Me.Panel100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel100.Controls.Add(Me.txtContributionFeb)
        Me.Panel100.Location = New System.Drawing.Point(233, 297)
        Me.Panel100.Name = "Panel100"
        Me.Panel100.Size = New System.Drawing.Size(48, 35)
        Me.Panel100.TabIndex = 16
        '
        'txtContributionFeb
        '
        Me.txtContributionFeb.AcceptsReturn = True
        Me.txtContributionFeb.BackColor = System.Drawing.Color.White
        Me.txtContributionFeb.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionFeb.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtContributionFeb.Location = New System.Drawing.Point(2, 9)
        Me.txtContributionFeb.MaxLength = 8
        Me.txtContributionFeb.Name = "txtContributionFeb"
        Me.txtContributionFeb.Size = New System.Drawing.Size(42, 14)
        Me.txtContributionFeb.TabIndex = 0
        Me.txtContributionFeb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel101
        '
        Me.Panel101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel101.Controls.Add(Me.cbbCoverageFeb)
        Me.Panel101.Location = New System.Drawing.Point(233, 263)
        Me.Panel101.Name = "Panel101"
        Me.Panel101.Size = New System.Drawing.Size(48, 35)
        Me.Panel101.TabIndex = 3
        '
        'cbbCoverageFeb
        '
        Me.cbbCoverageFeb.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageFeb.FormattingEnabled = True
        Me.cbbCoverageFeb.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageFeb.Location = New System.Drawing.Point(3, 5)
        Me.cbbCoverageFeb.MaxDropDownItems = 15
        Me.cbbCoverageFeb.Name = "cbbCoverageFeb"
        Me.cbbCoverageFeb.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageFeb.TabIndex = 0
        '
        'Panel98
        '
        Me.Panel98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel98.Controls.Add(Me.cbbSection4980hJan)
        Me.Panel98.Location = New System.Drawing.Point(186, 331)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(48, 45)
        Me.Panel98.TabIndex = 28
        '
        'cbbSection4980hJan
        '
        Me.cbbSection4980hJan.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hJan.FormattingEnabled = True
        Me.cbbSection4980hJan.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hJan.Location = New System.Drawing.Point(3, 10)
        Me.cbbSection4980hJan.MaxDropDownItems = 15
        Me.cbbSection4980hJan.Name = "cbbSection4980hJan"
        Me.cbbSection4980hJan.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hJan.TabIndex = 0
        '
        'Panel97
        '
        Me.Panel97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel97.Controls.Add(Me.txtContributionJan)
        Me.Panel97.Location = New System.Drawing.Point(186, 297)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(48, 35)
        Me.Panel97.TabIndex = 15
        '
        'txtContributionJan
        '
        Me.txtContributionJan.AcceptsReturn = True
        Me.txtContributionJan.BackColor = System.Drawing.Color.White
        Me.txtContributionJan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionJan.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtContributionJan.Location = New System.Drawing.Point(2, 9)
        Me.txtContributionJan.MaxLength = 8
        Me.txtContributionJan.Name = "txtContributionJan"
        Me.txtContributionJan.Size = New System.Drawing.Size(42, 14)
        Me.txtContributionJan.TabIndex = 0
        Me.txtContributionJan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel96
        '
        Me.Panel96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel96.Controls.Add(Me.cbbCoverageJan)
        Me.Panel96.Location = New System.Drawing.Point(186, 263)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(48, 35)
        Me.Panel96.TabIndex = 2
        '
        'cbbCoverageJan
        '
        Me.cbbCoverageJan.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageJan.FormattingEnabled = True
        Me.cbbCoverageJan.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageJan.Location = New System.Drawing.Point(3, 5)
        Me.cbbCoverageJan.MaxDropDownItems = 15
        Me.cbbCoverageJan.Name = "cbbCoverageJan"
        Me.cbbCoverageJan.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageJan.TabIndex = 0
        '
        'Panel95
        '
        Me.Panel95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel95.Controls.Add(Me.cbbSection4980hAllMonths)
        Me.Panel95.Location = New System.Drawing.Point(115, 331)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(72, 45)
        Me.Panel95.TabIndex = 27
        '
        'cbbSection4980hAllMonths
        '
        Me.cbbSection4980hAllMonths.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbSection4980hAllMonths.FormattingEnabled = True
        Me.cbbSection4980hAllMonths.Items.AddRange(New Object() {"", "2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"})
        Me.cbbSection4980hAllMonths.Location = New System.Drawing.Point(14, 10)
        Me.cbbSection4980hAllMonths.MaxDropDownItems = 15
        Me.cbbSection4980hAllMonths.Name = "cbbSection4980hAllMonths"
        Me.cbbSection4980hAllMonths.Size = New System.Drawing.Size(40, 23)
        Me.cbbSection4980hAllMonths.TabIndex = 0
        '
        'Panel94
        '
        Me.Panel94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel94.Controls.Add(Me.txtContributionAllMonths)
        Me.Panel94.Controls.Add(Me.Label54)
        Me.Panel94.Location = New System.Drawing.Point(115, 297)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(72, 35)
        Me.Panel94.TabIndex = 14
        '
        'txtContributionAllMonths
        '
        Me.txtContributionAllMonths.AcceptsReturn = True
        Me.txtContributionAllMonths.BackColor = System.Drawing.Color.White
        Me.txtContributionAllMonths.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContributionAllMonths.Font = New System.Drawing.Font("Courier New", 8.0!)
    End Sub

End Class
