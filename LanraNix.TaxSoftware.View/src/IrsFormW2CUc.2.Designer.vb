Partial Class IrsFormW2CUc
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        txtReportedCodeB.ForeColor = System.Drawing.SystemColors.WindowText
        txtReportedCodeB.Location = New System.Drawing.Point(6, 19)
        txtReportedCodeB.MaxLength = 2
        txtReportedCodeB.Name = "txtReportedCodeB"
        txtReportedCodeB.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtReportedCodeB.Size = New System.Drawing.Size(35, 14)
        txtReportedCodeB.TabIndex = 0
        txtReportedCodeB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtReportedAmtB
        '
        txtReportedAmtB.AcceptsReturn = True
        txtReportedAmtB.BackColor = System.Drawing.Color.White
        txtReportedAmtB.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtReportedAmtB.Cursor = System.Windows.Forms.Cursors.IBeam
        txtReportedAmtB.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtReportedAmtB.ForeColor = System.Drawing.SystemColors.WindowText
        txtReportedAmtB.Location = New System.Drawing.Point(47, 19)
        txtReportedAmtB.MaxLength = 12
        txtReportedAmtB.Name = "txtReportedAmtB"
        txtReportedAmtB.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtReportedAmtB.Size = New System.Drawing.Size(100, 14)
        txtReportedAmtB.TabIndex = 1
        '
        'Label169
        '
        Label169.BackColor = System.Drawing.Color.Transparent
        Label169.Cursor = System.Windows.Forms.Cursors.Default
        Label169.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label169.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label169.Location = New System.Drawing.Point(-1, -1)
        Label169.Name = "Label169"
        Label169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label169.Size = New System.Drawing.Size(26, 14)
        Label169.TabIndex = 482
        Label169.Text = "12b"
        '
        'Panel32
        '
        Panel32.BackColor = System.Drawing.Color.Transparent
        Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel32.Controls.Add(txtReportedAmtA)
        Panel32.Controls.Add(txtReportedCodeA)
        Panel32.Controls.Add(Label168)
        Panel32.Controls.Add(Label167)
        Panel32.Location = New System.Drawing.Point(324, 203)
        Panel32.Name = "Panel32"
        Panel32.Size = New System.Drawing.Size(157, 34)
        Panel32.TabIndex = 1772
        Panel32.TabStop = True
        '
        'txtReportedAmtA
        '
        txtReportedAmtA.AcceptsReturn = True
        txtReportedAmtA.BackColor = System.Drawing.Color.White
        txtReportedAmtA.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtReportedAmtA.Cursor = System.Windows.Forms.Cursors.IBeam
        txtReportedAmtA.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtReportedAmtA.ForeColor = System.Drawing.SystemColors.WindowText
        txtReportedAmtA.Location = New System.Drawing.Point(47, 15)
        txtReportedAmtA.MaxLength = 12
        txtReportedAmtA.Name = "txtReportedAmtA"
        txtReportedAmtA.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtReportedAmtA.Size = New System.Drawing.Size(100, 14)
        txtReportedAmtA.TabIndex = 1
        '
        'txtReportedCodeA
        '
        txtReportedCodeA.AcceptsReturn = True
        txtReportedCodeA.BackColor = System.Drawing.Color.White
        txtReportedCodeA.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtReportedCodeA.Cursor = System.Windows.Forms.Cursors.IBeam
        txtReportedCodeA.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtReportedCodeA.ForeColor = System.Drawing.SystemColors.WindowText
        txtReportedCodeA.Location = New System.Drawing.Point(6, 15)
        txtReportedCodeA.MaxLength = 2
        txtReportedCodeA.Name = "txtReportedCodeA"
        txtReportedCodeA.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtReportedCodeA.Size = New System.Drawing.Size(35, 14)
        txtReportedCodeA.TabIndex = 0
        txtReportedCodeA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label168
        '
        Label168.BackColor = System.Drawing.Color.Transparent
        Label168.Cursor = System.Windows.Forms.Cursors.Default
        Label168.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label168.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label168.Location = New System.Drawing.Point(20, -1)
        Label168.Name = "Label168"
        Label168.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label168.Size = New System.Drawing.Size(116, 13)
        Label168.TabIndex = 481
        Label168.Text = "See instructions for box 12 "
        '
        'Label167
        '
        Label167.BackColor = System.Drawing.Color.Transparent
        Label167.Cursor = System.Windows.Forms.Cursors.Default
        Label167.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label167.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label167.Location = New System.Drawing.Point(-1, -1)
        Label167.Name = "Label167"
        Label167.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label167.Size = New System.Drawing.Size(28, 14)
        Label167.TabIndex = 482
        Label167.Text = "12a"
        '
        'Panel34
        '
        Panel34.BackColor = System.Drawing.Color.Transparent
        Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel34.Controls.Add(Label216)
        Panel34.Controls.Add(txtAllocatedTipsReported)
        Panel34.Controls.Add(Label163)
        Panel34.Controls.Add(Label164)
        Panel34.Location = New System.Drawing.Point(324, 144)
        Panel34.Name = "Panel34"
        Panel34.Size = New System.Drawing.Size(158, 32)
        Panel34.TabIndex = 1766
        Panel34.TabStop = True
        '
        'Label216
        '
        Label216.BackColor = System.Drawing.Color.Transparent
        Label216.Cursor = System.Windows.Forms.Cursors.Default
        Label216.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label216.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label216.Location = New System.Drawing.Point(2, 14)
        Label216.Name = "Label216"
        Label216.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label216.Size = New System.Drawing.Size(14, 14)
        Label216.TabIndex = 484
        Label216.Text = "$"
        Label216.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAllocatedTipsReported
        '
        txtAllocatedTipsReported.AcceptsReturn = True
        txtAllocatedTipsReported.BackColor = System.Drawing.Color.White
        txtAllocatedTipsReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAllocatedTipsReported.Cursor = System.Windows.Forms.Cursors.IBeam
        txtAllocatedTipsReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtAllocatedTipsReported.ForeColor = System.Drawing.SystemColors.WindowText
        txtAllocatedTipsReported.Location = New System.Drawing.Point(19, 13)
        txtAllocatedTipsReported.MaxLength = 12
        txtAllocatedTipsReported.Name = "txtAllocatedTipsReported"
        txtAllocatedTipsReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAllocatedTipsReported.Size = New System.Drawing.Size(110, 14)
        txtAllocatedTipsReported.TabIndex = 0
        '
        'Label163
        '
        Label163.BackColor = System.Drawing.Color.Transparent
        Label163.Cursor = System.Windows.Forms.Cursors.Default
        Label163.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label163.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label163.Location = New System.Drawing.Point(1, 0)
        Label163.Name = "Label163"
        Label163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label163.Size = New System.Drawing.Size(10, 14)
        Label163.TabIndex = 482
        Label163.Text = "8"
        '
        'Label164
        '
        Label164.AutoSize = True
        Label164.BackColor = System.Drawing.Color.Transparent
        Label164.Cursor = System.Windows.Forms.Cursors.Default
        Label164.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label164.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label164.Location = New System.Drawing.Point(16, -1)
        Label164.Name = "Label164"
        Label164.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label164.Size = New System.Drawing.Size(61, 14)
        Label164.TabIndex = 481
        Label164.Text = " Allocated tips "
        '
        'Panel35
        '
        Panel35.BackColor = System.Drawing.Color.Transparent
        Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel35.Controls.Add(Label215)
        Panel35.Controls.Add(txtMedicareTaxReported)
        Panel35.Controls.Add(Label161)
        Panel35.Controls.Add(Label162)
        Panel35.Location = New System.Drawing.Point(324, 113)
        Panel35.Name = "Panel35"
        Panel35.Size = New System.Drawing.Size(157, 32)
        Panel35.TabIndex = 1762
        Panel35.TabStop = True
        '
        'Label215
        '
        Label215.BackColor = System.Drawing.Color.Transparent
        Label215.Cursor = System.Windows.Forms.Cursors.Default
        Label215.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label215.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label215.Location = New System.Drawing.Point(2, 14)
        Label215.Name = "Label215"
        Label215.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label215.Size = New System.Drawing.Size(14, 14)
        Label215.TabIndex = 484
        Label215.Text = "$"
        Label215.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMedicareTaxReported
        '
        txtMedicareTaxReported.AcceptsReturn = True
        txtMedicareTaxReported.BackColor = System.Drawing.Color.White
        txtMedicareTaxReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtMedicareTaxReported.Cursor = System.Windows.Forms.Cursors.IBeam
        txtMedicareTaxReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtMedicareTaxReported.ForeColor = System.Drawing.SystemColors.WindowText
        txtMedicareTaxReported.Location = New System.Drawing.Point(19, 13)
        txtMedicareTaxReported.MaxLength = 12
        txtMedicareTaxReported.Name = "txtMedicareTaxReported"
        txtMedicareTaxReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtMedicareTaxReported.Size = New System.Drawing.Size(110, 14)
        txtMedicareTaxReported.TabIndex = 0
        '
        'Label161
        '
        Label161.BackColor = System.Drawing.Color.Transparent
        Label161.Cursor = System.Windows.Forms.Cursors.Default
        Label161.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label161.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label161.Location = New System.Drawing.Point(1, 0)
        Label161.Name = "Label161"
        Label161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label161.Size = New System.Drawing.Size(14, 14)
        Label161.TabIndex = 482
        Label161.Text = "6"
        '
        'Label162
        '
        Label162.AutoSize = True
        Label162.BackColor = System.Drawing.Color.Transparent
        Label162.Cursor = System.Windows.Forms.Cursors.Default
        Label162.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label162.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label162.Location = New System.Drawing.Point(16, -1)
        Label162.Name = "Label162"
        Label162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label162.Size = New System.Drawing.Size(94, 14)
        Label162.TabIndex = 481
        Label162.Text = " Medicare tax withheld "
        '
        'Panel36
        '
        Panel36.BackColor = System.Drawing.Color.Transparent
        Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel36.Controls.Add(Label214)
        Panel36.Controls.Add(txtSStaxReported)
        Panel36.Controls.Add(Label159)
        Panel36.Controls.Add(Label160)
        Panel36.Location = New System.Drawing.Point(324, 84)
        Panel36.Name = "Panel36"
        Panel36.Size = New System.Drawing.Size(157, 31)
        Panel36.TabIndex = 1758
        Panel36.TabStop = True
        '
        'Label214
        '
        Label214.BackColor = System.Drawing.Color.Transparent
        Label214.Cursor = System.Windows.Forms.Cursors.Default
        Label214.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label214.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label214.Location = New System.Drawing.Point(2, 14)
        Label214.Name = "Label214"
        Label214.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label214.Size = New System.Drawing.Size(14, 14)
        Label214.TabIndex = 484
        Label214.Text = "$"
        Label214.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSStaxReported
        '
        txtSStaxReported.AcceptsReturn = True
        txtSStaxReported.BackColor = System.Drawing.Color.White
        txtSStaxReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtSStaxReported.Cursor = System.Windows.Forms.Cursors.IBeam
        txtSStaxReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtSStaxReported.ForeColor = System.Drawing.SystemColors.WindowText
        txtSStaxReported.Location = New System.Drawing.Point(19, 13)
        txtSStaxReported.MaxLength = 12
        txtSStaxReported.Name = "txtSStaxReported"
        txtSStaxReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtSStaxReported.Size = New System.Drawing.Size(110, 14)
        txtSStaxReported.TabIndex = 0
        '
        'Label159
        '
        Label159.BackColor = System.Drawing.Color.Transparent
        Label159.Cursor = System.Windows.Forms.Cursors.Default
        Label159.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label159.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label159.Location = New System.Drawing.Point(1, 0)
        Label159.Name = "Label159"
        Label159.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label159.Size = New System.Drawing.Size(10, 14)
        Label159.TabIndex = 482
        Label159.Text = "4"
        '
        'Label160
        '
        Label160.BackColor = System.Drawing.Color.Transparent
        Label160.Cursor = System.Windows.Forms.Cursors.Default
        Label160.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label160.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label160.Location = New System.Drawing.Point(16, -1)
        Label160.Name = "Label160"
        Label160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label160.Size = New System.Drawing.Size(116, 13)
        Label160.TabIndex = 481
        Label160.Text = " Social security tax withheld "
        '
        'Panel37
        '
        Panel37.BackColor = System.Drawing.Color.Transparent
        Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel37.Controls.Add(Label121)
        Panel37.Location = New System.Drawing.Point(324, 37)
        Panel37.Name = "Panel37"
        Panel37.Size = New System.Drawing.Size(157, 19)
        Panel37.TabIndex = 1771
        Panel37.TabStop = True
        '
        'Label121
        '
        Label121.BackColor = System.Drawing.Color.Transparent
        Label121.Cursor = System.Windows.Forms.Cursors.Default
        Label121.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label121.Location = New System.Drawing.Point(16, 1)
        Label121.Name = "Label121"
        Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label121.Size = New System.Drawing.Size(127, 15)
        Label121.TabIndex = 400
        Label121.Text = "Previously reported "
        Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel38
        '
        Panel38.BackColor = System.Drawing.Color.Transparent
        Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel38.Controls.Add(Label213)
        Panel38.Controls.Add(txtFederalTaxReported)
        Panel38.Controls.Add(Label157)
        Panel38.Controls.Add(Label158)
        Panel38.Location = New System.Drawing.Point(324, 55)
        Panel38.Name = "Panel38"
        Panel38.Size = New System.Drawing.Size(157, 31)
        Panel38.TabIndex = 1754
        Panel38.TabStop = True
        '
        'Label213
        '
        Label213.BackColor = System.Drawing.Color.Transparent
        Label213.Cursor = System.Windows.Forms.Cursors.Default
        Label213.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label213.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label213.Location = New System.Drawing.Point(2, 13)
        Label213.Name = "Label213"
        Label213.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label213.Size = New System.Drawing.Size(14, 14)
        Label213.TabIndex = 484
        Label213.Text = "$"
        Label213.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtFederalTaxReported
        '
        txtFederalTaxReported.AcceptsReturn = True
        txtFederalTaxReported.BackColor = System.Drawing.Color.White
        txtFederalTaxReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFederalTaxReported.Cursor = System.Windows.Forms.Cursors.IBeam
        txtFederalTaxReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtFederalTaxReported.ForeColor = System.Drawing.SystemColors.WindowText
        txtFederalTaxReported.Location = New System.Drawing.Point(19, 12)
        txtFederalTaxReported.MaxLength = 12
        txtFederalTaxReported.Name = "txtFederalTaxReported"
        txtFederalTaxReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFederalTaxReported.Size = New System.Drawing.Size(110, 14)
        txtFederalTaxReported.TabIndex = 0
        '
        'Label157
        '
        Label157.BackColor = System.Drawing.Color.Transparent
        Label157.Cursor = System.Windows.Forms.Cursors.Default
        Label157.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label157.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label157.Location = New System.Drawing.Point(1, 0)
        Label157.Name = "Label157"
        Label157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label157.Size = New System.Drawing.Size(10, 14)
        Label157.TabIndex = 482
        Label157.Text = "2"
        '
        'Label158
        '
        Label158.AutoSize = True
        Label158.BackColor = System.Drawing.Color.Transparent
        Label158.Cursor = System.Windows.Forms.Cursors.Default
        Label158.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label158.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label158.Location = New System.Drawing.Point(16, -2)
        Label158.Name = "Label158"
        Label158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label158.Size = New System.Drawing.Size(118, 14)
        Label158.TabIndex = 481
        Label158.Text = " Federal income tax withheld "
        '
        'Panel23
        '
        Panel23.BackColor = System.Drawing.Color.Transparent
        Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel23.Controls.Add(chkIsStatutoryEmployeeCorrect)
        Panel23.Controls.Add(Label183)
        Panel23.Controls.Add(chkIsThirdPartySickPayCorrect)
        Panel23.Controls.Add(chkIsRetirementPlanCorrect)
        Panel23.Controls.Add(Label170)
        Panel23.Controls.Add(Label172)
        Panel23.Controls.Add(Label174)
        Panel23.Location = New System.Drawing.Point(165, 236)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(160, 38)
        Panel23.TabIndex = 1781
        Panel23.TabStop = True
        '
        'chkIsStatutoryEmployeeCorrect
        '
        chkIsStatutoryEmployeeCorrect.AutoSize = True
        chkIsStatutoryEmployeeCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        chkIsStatutoryEmployeeCorrect.Location = New System.Drawing.Point(28, 22)
        chkIsStatutoryEmployeeCorrect.Name = "chkIsStatutoryEmployeeCorrect"
        chkIsStatutoryEmployeeCorrect.Size = New System.Drawing.Size(15, 14)
        chkIsStatutoryEmployeeCorrect.TabIndex = 0
        chkIsStatutoryEmployeeCorrect.UseVisualStyleBackColor = True
        '
        'Label183
        '
        Label183.BackColor = System.Drawing.Color.Transparent
        Label183.Cursor = System.Windows.Forms.Cursors.Default
        Label183.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label183.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label183.Location = New System.Drawing.Point(0, 0)
        Label183.Name = "Label183"
        Label183.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label183.Size = New System.Drawing.Size(20, 14)
        Label183.TabIndex = 487
        Label183.Text = "13"
        '
        'chkIsThirdPartySickPayCorrect
        '
        chkIsThirdPartySickPayCorrect.AutoSize = True
        chkIsThirdPartySickPayCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        chkIsThirdPartySickPayCorrect.Location = New System.Drawing.Point(123, 22)
        chkIsThirdPartySickPayCorrect.Name = "chkIsThirdPartySickPayCorrect"
        chkIsThirdPartySickPayCorrect.Size = New System.Drawing.Size(15, 14)
        chkIsThirdPartySickPayCorrect.TabIndex = 2
        chkIsThirdPartySickPayCorrect.UseVisualStyleBackColor = True
        '
        'chkIsRetirementPlanCorrect
        '
        chkIsRetirementPlanCorrect.AutoSize = True
        chkIsRetirementPlanCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        chkIsRetirementPlanCorrect.Location = New System.Drawing.Point(76, 22)
        chkIsRetirementPlanCorrect.Name = "chkIsRetirementPlanCorrect"
        chkIsRetirementPlanCorrect.Size = New System.Drawing.Size(15, 14)
        chkIsRetirementPlanCorrect.TabIndex = 1
        chkIsRetirementPlanCorrect.UseVisualStyleBackColor = True
        '
        'Label170
        '
        Label170.BackColor = System.Drawing.Color.Transparent
        Label170.Cursor = System.Windows.Forms.Cursors.Default
        Label170.Font = New System.Drawing.Font("Arial", 6.0!)
        Label170.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label170.Location = New System.Drawing.Point(108, 0)
        Label170.Name = "Label170"
        Label170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label170.Size = New System.Drawing.Size(44, 21)
        Label170.TabIndex = 483
        Label170.Text = "Third-party sick pay"
        Label170.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label172
        '
        Label172.BackColor = System.Drawing.Color.Transparent
        Label172.Cursor = System.Windows.Forms.Cursors.Default
        Label172.Font = New System.Drawing.Font("Arial", 6.0!)
        Label172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label172.Location = New System.Drawing.Point(62, 0)
        Label172.Name = "Label172"
        Label172.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label172.Size = New System.Drawing.Size(44, 21)
        Label172.TabIndex = 482
        Label172.Text = "Retirement plan"
        Label172.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label174
        '
        Label174.BackColor = System.Drawing.Color.Transparent
        Label174.Cursor = System.Windows.Forms.Cursors.Default
        Label174.Font = New System.Drawing.Font("Arial", 6.0!)
        Label174.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label174.Location = New System.Drawing.Point(19, 0)
        Label174.Name = "Label174"
        Label174.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label174.Size = New System.Drawing.Size(37, 21)
        Label174.TabIndex = 481
        Label174.Text = "Statutory employee"
        Label174.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel24
        '
        Panel24.BackColor = System.Drawing.Color.Transparent
        Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel24.Controls.Add(txtNonqualifiedPlansCorrect)
        Panel24.Controls.Add(Label156)
        Panel24.Controls.Add(Label223)
        Panel24.Controls.Add(Label196)
        Panel24.Location = New System.Drawing.Point(165, 203)
        Panel24.Name = "Panel24"
        Panel24.Size = New System.Drawing.Size(160, 34)
        Panel24.TabIndex = 1771
        Panel24.TabStop = True
        '
        'txtNonqualifiedPlansCorrect
        '
        txtNonqualifiedPlansCorrect.AcceptsReturn = True
        txtNonqualifiedPlansCorrect.BackColor = System.Drawing.Color.White
        txtNonqualifiedPlansCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtNonqualifiedPlansCorrect.Cursor = System.Windows.Forms.Cursors.IBeam
        txtNonqualifiedPlansCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtNonqualifiedPlansCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        txtNonqualifiedPlansCorrect.Location = New System.Drawing.Point(19, 15)
        txtNonqualifiedPlansCorrect.MaxLength = 12
        txtNonqualifiedPlansCorrect.Name = "txtNonqualifiedPlansCorrect"
        txtNonqualifiedPlansCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtNonqualifiedPlansCorrect.Size = New System.Drawing.Size(110, 14)
        txtNonqualifiedPlansCorrect.TabIndex = 0
        '
        'Label156
        '
        Label156.AutoSize = True
        Label156.BackColor = System.Drawing.Color.Transparent
        Label156.Cursor = System.Windows.Forms.Cursors.Default
        Label156.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label156.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label156.Location = New System.Drawing.Point(16, -1)
        Label156.Name = "Label156"
        Label156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label156.Size = New System.Drawing.Size(79, 14)
        Label156.TabIndex = 475
        Label156.Text = "Nonqualified plans"
        '
        'Label223
        '
        Label223.BackColor = System.Drawing.Color.Transparent
        Label223.Cursor = System.Windows.Forms.Cursors.Default
        Label223.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label223.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label223.Location = New System.Drawing.Point(2, 15)
        Label223.Name = "Label223"
        Label223.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label223.Size = New System.Drawing.Size(14, 14)
        Label223.TabIndex = 479
        Label223.Text = "$"
        Label223.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label196
        '
        Label196.BackColor = System.Drawing.Color.Transparent
        Label196.Cursor = System.Windows.Forms.Cursors.Default
        Label196.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label196.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label196.Location = New System.Drawing.Point(0, 0)
        Label196.Name = "Label196"
        Label196.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label196.Size = New System.Drawing.Size(20, 13)
        Label196.TabIndex = 478
        Label196.Text = "11"
        '
        'Panel26
        '
        Panel26.BackColor = System.Drawing.Color.Transparent
        Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel26.Controls.Add(Label212)
        Panel26.Controls.Add(txtSStipsCorrect)
        Panel26.Controls.Add(Label152)
        Panel26.Controls.Add(Label181)
        Panel26.Location = New System.Drawing.Point(165, 144)
        Panel26.Name = "Panel26"
        Panel26.Size = New System.Drawing.Size(160, 32)
        Panel26.TabIndex = 1765
        Panel26.TabStop = True
        '
        'Label212
        '
        Label212.BackColor = System.Drawing.Color.Transparent
        Label212.Cursor = System.Windows.Forms.Cursors.Default
        Label212.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label212.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label212.Location = New System.Drawing.Point(2, 14)
        Label212.Name = "Label212"
        Label212.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label212.Size = New System.Drawing.Size(14, 14)
        Label212.TabIndex = 479
        Label212.Text = "$"
        Label212.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSStipsCorrect
        '
        txtSStipsCorrect.AcceptsReturn = True
        txtSStipsCorrect.BackColor = System.Drawing.Color.White
        txtSStipsCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtSStipsCorrect.Cursor = System.Windows.Forms.Cursors.IBeam
        txtSStipsCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtSStipsCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        txtSStipsCorrect.Location = New System.Drawing.Point(19, 13)
        txtSStipsCorrect.MaxLength = 12
        txtSStipsCorrect.Name = "txtSStipsCorrect"
        txtSStipsCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtSStipsCorrect.Size = New System.Drawing.Size(110, 14)
        txtSStipsCorrect.TabIndex = 0
        '
        'Label152
        '
        Label152.AutoSize = True
        Label152.BackColor = System.Drawing.Color.Transparent
        Label152.Cursor = System.Windows.Forms.Cursors.Default
        Label152.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label152.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label152.Location = New System.Drawing.Point(16, -1)
        Label152.Name = "Label152"
        Label152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label152.Size = New System.Drawing.Size(76, 14)
        Label152.TabIndex = 475
        Label152.Text = "Social security tips"
        '
        'Label181
        '
        Label181.BackColor = System.Drawing.Color.Transparent
        Label181.Cursor = System.Windows.Forms.Cursors.Default
        Label181.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label181.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label181.Location = New System.Drawing.Point(1, 0)
        Label181.Name = "Label181"
        Label181.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label181.Size = New System.Drawing.Size(20, 14)
        Label181.TabIndex = 478
        Label181.Text = "7"
        '
        'Panel28
        '
        Panel28.BackColor = System.Drawing.Color.Transparent
        Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel28.Controls.Add(Label211)
        Panel28.Controls.Add(txtMedicareWagesCorrect)
        Panel28.Controls.Add(Label150)
        Panel28.Controls.Add(Label179)
        Panel28.Location = New System.Drawing.Point(165, 113)
        Panel28.Name = "Panel28"
        Panel28.Size = New System.Drawing.Size(160, 32)
        Panel28.TabIndex = 1761
        Panel28.TabStop = True
        '
        'Label211
        '
        Label211.BackColor = System.Drawing.Color.Transparent
        Label211.Cursor = System.Windows.Forms.Cursors.Default
        Label211.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label211.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label211.Location = New System.Drawing.Point(2, 14)
        Label211.Name = "Label211"
        Label211.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label211.Size = New System.Drawing.Size(14, 14)
        Label211.TabIndex = 479
        Label211.Text = "$"
        Label211.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtMedicareWagesCorrect
        '
        txtMedicareWagesCorrect.AcceptsReturn = True
        txtMedicareWagesCorrect.BackColor = System.Drawing.Color.White
        txtMedicareWagesCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtMedicareWagesCorrect.Cursor = System.Windows.Forms.Cursors.IBeam
        txtMedicareWagesCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtMedicareWagesCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        txtMedicareWagesCorrect.Location = New System.Drawing.Point(19, 13)
        txtMedicareWagesCorrect.MaxLength = 12
        txtMedicareWagesCorrect.Name = "txtMedicareWagesCorrect"
        txtMedicareWagesCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtMedicareWagesCorrect.Size = New System.Drawing.Size(110, 14)
        txtMedicareWagesCorrect.TabIndex = 0
        '
        'Label150
        '
        Label150.AutoSize = True
        Label150.BackColor = System.Drawing.Color.Transparent
        Label150.Cursor = System.Windows.Forms.Cursors.Default
        Label150.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label150.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label150.Location = New System.Drawing.Point(16, -1)
        Label150.Name = "Label150"
        Label150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label150.Size = New System.Drawing.Size(101, 14)
        Label150.TabIndex = 475
        Label150.Text = "Medicare wages and tips"
        '
        'Label179
        '
        Label179.BackColor = System.Drawing.Color.Transparent
        Label179.Cursor = System.Windows.Forms.Cursors.Default
        Label179.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label179.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label179.Location = New System.Drawing.Point(1, 0)
        Label179.Name = "Label179"
        Label179.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label179.Size = New System.Drawing.Size(20, 14)
        Label179.TabIndex = 478
        Label179.Text = "5"
        '
        'Panel29
        '
        Panel29.BackColor = System.Drawing.Color.Transparent
        Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel29.Controls.Add(Label210)
        Panel29.Controls.Add(txtSSwagesCorrect)
        Panel29.Controls.Add(Label148)
        Panel29.Controls.Add(Label177)
        Panel29.Location = New System.Drawing.Point(165, 84)
        Panel29.Name = "Panel29"
        Panel29.Size = New System.Drawing.Size(160, 31)
        Panel29.TabIndex = 1757
        Panel29.TabStop = True
        '
        'Label210
        '
        Label210.BackColor = System.Drawing.Color.Transparent
        Label210.Cursor = System.Windows.Forms.Cursors.Default
        Label210.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label210.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label210.Location = New System.Drawing.Point(2, 14)
        Label210.Name = "Label210"
        Label210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label210.Size = New System.Drawing.Size(14, 14)
        Label210.TabIndex = 479
        Label210.Text = "$"
        Label210.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSSwagesCorrect
        '
        txtSSwagesCorrect.AcceptsReturn = True
        txtSSwagesCorrect.BackColor = System.Drawing.Color.White
        txtSSwagesCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtSSwagesCorrect.Cursor = System.Windows.Forms.Cursors.IBeam
        txtSSwagesCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtSSwagesCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        txtSSwagesCorrect.Location = New System.Drawing.Point(19, 13)
        txtSSwagesCorrect.MaxLength = 12
        txtSSwagesCorrect.Name = "txtSSwagesCorrect"
        txtSSwagesCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtSSwagesCorrect.Size = New System.Drawing.Size(110, 14)
        txtSSwagesCorrect.TabIndex = 0
        '
        'Label148
        '
        Label148.BackColor = System.Drawing.Color.Transparent
        Label148.Cursor = System.Windows.Forms.Cursors.Default
        Label148.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label148.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label148.Location = New System.Drawing.Point(16, -1)
        Label148.Name = "Label148"
        Label148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label148.Size = New System.Drawing.Size(116, 13)
        Label148.TabIndex = 475
        Label148.Text = "Social security wages"
        '
        'Label177
        '
        Label177.BackColor = System.Drawing.Color.Transparent
        Label177.Cursor = System.Windows.Forms.Cursors.Default
        Label177.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label177.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label177.Location = New System.Drawing.Point(1, 0)
        Label177.Name = "Label177"
        Label177.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label177.Size = New System.Drawing.Size(20, 14)
        Label177.TabIndex = 478
        Label177.Text = "3"
        '
        'Panel30
        '
        Panel30.BackColor = System.Drawing.Color.Transparent
        Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel30.Controls.Add(Label120)
        Panel30.Location = New System.Drawing.Point(165, 37)
        Panel30.Name = "Panel30"
        Panel30.Size = New System.Drawing.Size(160, 19)
        Panel30.TabIndex = 1762
        Panel30.TabStop = True
        '
        'Label120
        '
        Label120.BackColor = System.Drawing.Color.Transparent
        Label120.Cursor = System.Windows.Forms.Cursors.Default
        Label120.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label120.Location = New System.Drawing.Point(16, 1)
        Label120.Name = "Label120"
        Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label120.Size = New System.Drawing.Size(127, 15)
        Label120.TabIndex = 400
        Label120.Text = "Correct information"
        Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel31
        '
        Panel31.BackColor = System.Drawing.Color.Transparent
        Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel31.Controls.Add(Label209)
        Panel31.Controls.Add(txtWagesCorrect)
        Panel31.Controls.Add(Label146)
        Panel31.Controls.Add(Label175)
        Panel31.Location = New System.Drawing.Point(165, 55)
        Panel31.Name = "Panel31"
        Panel31.Size = New System.Drawing.Size(160, 31)
        Panel31.TabIndex = 1753
        Panel31.TabStop = True
        '
        'Label209
        '
        Label209.BackColor = System.Drawing.Color.Transparent
        Label209.Cursor = System.Windows.Forms.Cursors.Default
        Label209.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label209.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label209.Location = New System.Drawing.Point(2, 13)
        Label209.Name = "Label209"
        Label209.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label209.Size = New System.Drawing.Size(14, 14)
        Label209.TabIndex = 479
        Label209.Text = "$"
        Label209.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtWagesCorrect
        '
        txtWagesCorrect.AcceptsReturn = True
        txtWagesCorrect.BackColor = System.Drawing.Color.White
        txtWagesCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtWagesCorrect.Cursor = System.Windows.Forms.Cursors.IBeam
        txtWagesCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtWagesCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        txtWagesCorrect.Location = New System.Drawing.Point(19, 12)
        txtWagesCorrect.MaxLength = 12
        txtWagesCorrect.Name = "txtWagesCorrect"
        txtWagesCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtWagesCorrect.Size = New System.Drawing.Size(110, 14)
        txtWagesCorrect.TabIndex = 0
        '
        'Label146
        '
        Label146.AutoSize = True
        Label146.BackColor = System.Drawing.Color.Transparent
        Label146.Cursor = System.Windows.Forms.Cursors.Default
        Label146.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label146.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label146.Location = New System.Drawing.Point(16, -2)
        Label146.Name = "Label146"
        Label146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label146.Size = New System.Drawing.Size(130, 14)
        Label146.TabIndex = 475
        Label146.Text = "Wages, tips, other compensation"
        '
        'Label175
        '
        Label175.BackColor = System.Drawing.Color.Transparent
        Label175.Cursor = System.Windows.Forms.Cursors.Default
        Label175.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label175.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label175.Location = New System.Drawing.Point(1, 0)
        Label175.Name = "Label175"
        Label175.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label175.Size = New System.Drawing.Size(20, 14)
        Label175.TabIndex = 478
        Label175.Text = "1"
        '
        'Panel21
        '
        Panel21.BackColor = System.Drawing.Color.Transparent
        Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel21.Controls.Add(txtOtherAmt2Reported)
        Panel21.Controls.Add(txtOtherAmt3Reported)
        Panel21.Controls.Add(txtOtherAmt1Reported)
        Panel21.Controls.Add(Label145)
        Panel21.Controls.Add(txtOtherLine3Reported)
        Panel21.Controls.Add(txtOtherLine2Reported)
        Panel21.Controls.Add(txtOtherLine1Reported)
        Panel21.Controls.Add(Label133)
        Panel21.Location = New System.Drawing.Point(6, 273)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(160, 67)
        Panel21.TabIndex = 1782
        Panel21.TabStop = True
        '
        'txtOtherAmt2Reported
        '
        txtOtherAmt2Reported.AcceptsReturn = True
        txtOtherAmt2Reported.BackColor = System.Drawing.Color.White
        txtOtherAmt2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherAmt2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherAmt2Reported.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtOtherAmt2Reported.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherAmt2Reported.Location = New System.Drawing.Point(96, 32)
        txtOtherAmt2Reported.MaxLength = 12
        txtOtherAmt2Reported.Name = "txtOtherAmt2Reported"
        txtOtherAmt2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherAmt2Reported.Size = New System.Drawing.Size(60, 13)
        txtOtherAmt2Reported.TabIndex = 3
        txtOtherAmt2Reported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOtherAmt3Reported
        '
        txtOtherAmt3Reported.AcceptsReturn = True
        txtOtherAmt3Reported.BackColor = System.Drawing.Color.White
        txtOtherAmt3Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherAmt3Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherAmt3Reported.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtOtherAmt3Reported.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherAmt3Reported.Location = New System.Drawing.Point(96, 48)
        txtOtherAmt3Reported.MaxLength = 12
        txtOtherAmt3Reported.Name = "txtOtherAmt3Reported"
        txtOtherAmt3Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherAmt3Reported.Size = New System.Drawing.Size(60, 13)
        txtOtherAmt3Reported.TabIndex = 5
        txtOtherAmt3Reported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOtherAmt1Reported
        '
        txtOtherAmt1Reported.AcceptsReturn = True
        txtOtherAmt1Reported.BackColor = System.Drawing.Color.White
        txtOtherAmt1Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherAmt1Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherAmt1Reported.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtOtherAmt1Reported.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherAmt1Reported.Location = New System.Drawing.Point(96, 16)
        txtOtherAmt1Reported.MaxLength = 12
        txtOtherAmt1Reported.Name = "txtOtherAmt1Reported"
        txtOtherAmt1Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherAmt1Reported.Size = New System.Drawing.Size(60, 13)
        txtOtherAmt1Reported.TabIndex = 1
        txtOtherAmt1Reported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label145
        '
        Label145.BackColor = System.Drawing.Color.Transparent
        Label145.Cursor = System.Windows.Forms.Cursors.Default
        Label145.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label145.Location = New System.Drawing.Point(16, 0)
        Label145.Name = "Label145"
        Label145.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label145.Size = New System.Drawing.Size(116, 13)
        Label145.TabIndex = 484
        Label145.Text = " Other (see instructions)"
        '
        'txtOtherLine3Reported
        '
        txtOtherLine3Reported.AcceptsReturn = True
        txtOtherLine3Reported.BackColor = System.Drawing.Color.White
        txtOtherLine3Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherLine3Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherLine3Reported.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtOtherLine3Reported.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherLine3Reported.Location = New System.Drawing.Point(2, 48)
        txtOtherLine3Reported.MaxLength = 14
        txtOtherLine3Reported.Name = "txtOtherLine3Reported"
        txtOtherLine3Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherLine3Reported.Size = New System.Drawing.Size(92, 13)
        txtOtherLine3Reported.TabIndex = 4
        '
        'txtOtherLine2Reported
        '
        txtOtherLine2Reported.AcceptsReturn = True
        txtOtherLine2Reported.BackColor = System.Drawing.Color.White
        txtOtherLine2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherLine2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherLine2Reported.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtOtherLine2Reported.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherLine2Reported.Location = New System.Drawing.Point(2, 32)
        txtOtherLine2Reported.MaxLength = 14
        txtOtherLine2Reported.Name = "txtOtherLine2Reported"
        txtOtherLine2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherLine2Reported.Size = New System.Drawing.Size(92, 13)
        txtOtherLine2Reported.TabIndex = 2
        '
        'txtOtherLine1Reported
        '
        txtOtherLine1Reported.AcceptsReturn = True
        txtOtherLine1Reported.BackColor = System.Drawing.Color.White
        txtOtherLine1Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtOtherLine1Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        txtOtherLine1Reported.Font = New System.Drawing.Font("Courier New", 8.0!)
        txtOtherLine1Reported.ForeColor = System.Drawing.SystemColors.WindowText
        txtOtherLine1Reported.Location = New System.Drawing.Point(2, 16)
        txtOtherLine1Reported.MaxLength = 14
        txtOtherLine1Reported.Name = "txtOtherLine1Reported"
        txtOtherLine1Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtOtherLine1Reported.Size = New System.Drawing.Size(92, 13)
        txtOtherLine1Reported.TabIndex = 0
        '
        'Label133
        '
        Label133.BackColor = System.Drawing.Color.Transparent
        Label133.Cursor = System.Windows.Forms.Cursors.Default
        Label133.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label133.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label133.Location = New System.Drawing.Point(0, 0)
        Label133.Name = "Label133"
        Label133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label133.Size = New System.Drawing.Size(20, 14)
        Label133.TabIndex = 485
        Label133.Text = "14"
        '
        'Panel20
        '
        Panel20.BackColor = System.Drawing.Color.Transparent
        Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel20.Controls.Add(chkIsThirdPartySickPayReported)
        Panel20.Controls.Add(chkIsRetirementPlanReported)
        Panel20.Controls.Add(chkIsStatutoryEmployeeReported)
        Panel20.Controls.Add(Label154)
        Panel20.Controls.Add(Label153)
        Panel20.Controls.Add(Label147)
        Panel20.Controls.Add(Label151)
        Panel20.Location = New System.Drawing.Point(6, 236)
        Panel20.Name = "Panel20"
        Panel20.Size = New System.Drawing.Size(160, 38)
        Panel20.TabIndex = 1780
        Panel20.TabStop = True
        '
        'chkIsThirdPartySickPayReported
        '
        chkIsThirdPartySickPayReported.AutoSize = True
        chkIsThirdPartySickPayReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        chkIsThirdPartySickPayReported.Location = New System.Drawing.Point(123, 22)
        chkIsThirdPartySickPayReported.Name = "chkIsThirdPartySickPayReported"
        chkIsThirdPartySickPayReported.Size = New System.Drawing.Size(15, 14)
        chkIsThirdPartySickPayReported.TabIndex = 2
        chkIsThirdPartySickPayReported.UseVisualStyleBackColor = True
        '
        'chkIsRetirementPlanReported
        '
        chkIsRetirementPlanReported.AutoSize = True
        chkIsRetirementPlanReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        chkIsRetirementPlanReported.Location = New System.Drawing.Point(76, 22)
        chkIsRetirementPlanReported.Name = "chkIsRetirementPlanReported"
        chkIsRetirementPlanReported.Size = New System.Drawing.Size(15, 14)
        chkIsRetirementPlanReported.TabIndex = 1
        chkIsRetirementPlanReported.UseVisualStyleBackColor = True
        '
        'chkIsStatutoryEmployeeReported
        '
        chkIsStatutoryEmployeeReported.AutoSize = True
        chkIsStatutoryEmployeeReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        chkIsStatutoryEmployeeReported.Location = New System.Drawing.Point(28, 22)
        chkIsStatutoryEmployeeReported.Name = "chkIsStatutoryEmployeeReported"
        chkIsStatutoryEmployeeReported.Size = New System.Drawing.Size(15, 14)
        chkIsStatutoryEmployeeReported.TabIndex = 0
        chkIsStatutoryEmployeeReported.UseVisualStyleBackColor = True
        '
        'Label154
        '
        Label154.BackColor = System.Drawing.Color.Transparent
        Label154.Cursor = System.Windows.Forms.Cursors.Default
        Label154.Font = New System.Drawing.Font("Arial", 6.0!)
        Label154.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label154.Location = New System.Drawing.Point(108, 0)
        Label154.Name = "Label154"
        Label154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label154.Size = New System.Drawing.Size(44, 21)
        Label154.TabIndex = 480
        Label154.Text = "Third-party sick pay"
        Label154.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label153
        '
        Label153.BackColor = System.Drawing.Color.Transparent
        Label153.Cursor = System.Windows.Forms.Cursors.Default
        Label153.Font = New System.Drawing.Font("Arial", 6.0!)
        Label153.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label153.Location = New System.Drawing.Point(62, 0)
        Label153.Name = "Label153"
        Label153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label153.Size = New System.Drawing.Size(44, 21)
        Label153.TabIndex = 479
        Label153.Text = "Retirement plan"
        Label153.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label147
        '
        Label147.BackColor = System.Drawing.Color.Transparent
        Label147.Cursor = System.Windows.Forms.Cursors.Default
        Label147.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label147.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label147.Location = New System.Drawing.Point(0, 0)
        Label147.Name = "Label147"
        Label147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label147.Size = New System.Drawing.Size(23, 14)
        Label147.TabIndex = 478
        Label147.Text = "13"
        '
        'Label151
        '
        Label151.BackColor = System.Drawing.Color.Transparent
        Label151.Cursor = System.Windows.Forms.Cursors.Default
        Label151.Font = New System.Drawing.Font("Arial", 6.0!)
        Label151.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label151.Location = New System.Drawing.Point(19, 0)
        Label151.Name = "Label151"
        Label151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label151.Size = New System.Drawing.Size(40, 21)
        Label151.TabIndex = 477
        Label151.Text = "Statutory employee"
        Label151.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel19
        '
        Panel19.BackColor = System.Drawing.Color.Transparent
        Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel19.Controls.Add(Label139)
        Panel19.Controls.Add(Label224)
        Panel19.Controls.Add(txtNonqualifiedPlansReported)
        Panel19.Controls.Add(Label134)
        Panel19.Location = New System.Drawing.Point(6, 203)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(160, 34)
        Panel19.TabIndex = 1770
        Panel19.TabStop = True
        '
        'Label139
        '
        Label139.AutoSize = True
        Label139.BackColor = System.Drawing.Color.Transparent
        Label139.Cursor = System.Windows.Forms.Cursors.Default
        Label139.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label139.Location = New System.Drawing.Point(16, -1)
        Label139.Name = "Label139"
        Label139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label139.Size = New System.Drawing.Size(79, 14)
        Label139.TabIndex = 475
        Label139.Text = "Nonqualified plans"
        '
        'Label224
        '
        Label224.BackColor = System.Drawing.Color.Transparent
        Label224.Cursor = System.Windows.Forms.Cursors.Default
        Label224.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label224.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label224.Location = New System.Drawing.Point(2, 15)
        Label224.Name = "Label224"
        Label224.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label224.Size = New System.Drawing.Size(14, 14)
        Label224.TabIndex = 479
        Label224.Text = "$"
        Label224.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNonqualifiedPlansReported
        '
        txtNonqualifiedPlansReported.AcceptsReturn = True
        txtNonqualifiedPlansReported.BackColor = System.Drawing.Color.White
        txtNonqualifiedPlansReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtNonqualifiedPlansReported.Cursor = System.Windows.Forms.Cursors.IBeam
        txtNonqualifiedPlansReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        txtNonqualifiedPlansReported.ForeColor = System.Drawing.SystemColors.WindowText
        txtNonqualifiedPlansReported.Location = New System.Drawing.Point(19, 15)
        txtNonqualifiedPlansReported.MaxLength = 12
        txtNonqualifiedPlansReported.Name = "txtNonqualifiedPlansReported"
        txtNonqualifiedPlansReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtNonqualifiedPlansReported.Size = New System.Drawing.Size(110, 14)
        txtNonqualifiedPlansReported.TabIndex = 0
        '
        'Label134
        '
        Label134.BackColor = System.Drawing.Color.Transparent
        Label134.Cursor = System.Windows.Forms.Cursors.Default
        Label134.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label134.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label134.Location = New System.Drawing.Point(0, 0)
        Label134.Name = "Label134"
        Label134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label134.Size = New System.Drawing.Size(23, 14)
        Label134.TabIndex = 476
        Label134.Text = "11"
        '
        'Panel15
        '
        Panel15.BackColor = System.Drawing.Color.Transparent
        Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel15.Controls.Add(Label131)
        Panel15.Controls.Add(Label208)
        Panel15.Controls.Add(txtSStipsReported)
        Panel15.Controls.Add(Label130)
        Panel15.Location = New System.Drawing.Point(6, 144)
        Panel15.Name = "Panel15"
        Panel15.Size = New System.Drawing.Size(160, 32)
        Panel15.TabIndex = 1764
        Panel15.TabStop = True
        '
        'Label131
        '
        Label131.AutoSize = True
        Label131.BackColor = System.Drawing.Color.Transparent
        Label131.Cursor = System.Windows.Forms.Cursors.Default
        Label131.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Label131.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label131.Location = New System.Drawing.Point(16, -1)
        Label131.Name = "Label131"
        Label131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label131.Size = New System.Drawing.Size(76, 14)
        Label131.TabIndex = 475
        Label131.Text = "Social security tips"
        '
        'Label208
        '
        Label208.BackColor = System.Drawing.Color.Transparent
        Label208.Cursor = System.Windows.Forms.Cursors.Default
        Label208.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label208.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label208.Location = New System.Drawing.Point(2, 14)
        Label208.Name = "Label208"
        Label208.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label208.Size = New System.Drawing.Size(14, 14)
        Label208.TabIndex = 479
        Label208.Text = "$"
        Label208.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSStipsReported
        '
        txtSStipsReported.AcceptsReturn = True
        txtSStipsReported.BackColor = System.Drawing.Color.White
        txtSStipsReported.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub
End Class
