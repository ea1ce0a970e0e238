Partial Class IrsFormW2CUc
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtFederalNum As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtFilerName As System.Windows.Forms.TextBox
    Friend WithEvents txtFilerAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFilerAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents txtFilerAddressCityStateZip As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents txtDependentCareCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents txtDependentCareReported As System.Windows.Forms.TextBox
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents txtOtherAmt1Correct As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherAmt2Correct As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherAmt3Correct As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherLine1Correct As System.Windows.Forms.TextBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents txtOtherLine3Correct As System.Windows.Forms.TextBox
    Friend WithEvents txtOtherLine2Correct As System.Windows.Forms.TextBox
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents txtCorrectCodeD As System.Windows.Forms.TextBox
    Friend WithEvents txtCorrectAmtD As System.Windows.Forms.TextBox
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents txtCorrectCodeC As System.Windows.Forms.TextBox
    Friend WithEvents txtCorrectAmtC As System.Windows.Forms.TextBox
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents txtCorrectCodeB As System.Windows.Forms.TextBox
    Friend WithEvents txtCorrectAmtB As System.Windows.Forms.TextBox
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents txtCorrectCodeA As System.Windows.Forms.TextBox
    Friend WithEvents txtCorrectAmtA As System.Windows.Forms.TextBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents txtAllocatedTipsCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents txtMedicareTaxCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Panel49 As System.Windows.Forms.Panel
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents txtSStaxCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label182 As System.Windows.Forms.Label
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents txtFederalTaxCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents txtReportedCodeD As System.Windows.Forms.TextBox
    Friend WithEvents txtReportedAmtD As System.Windows.Forms.TextBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents txtReportedCodeC As System.Windows.Forms.TextBox
    Friend WithEvents txtReportedAmtC As System.Windows.Forms.TextBox
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents txtReportedCodeB As System.Windows.Forms.TextBox
    Friend WithEvents txtReportedAmtB As System.Windows.Forms.TextBox
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label8.Location = New System.Drawing.Point(1, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(13, 14)
        Me.Label8.TabIndex = 1411
        Me.Label8.Text = "b"
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label38.Location = New System.Drawing.Point(15, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(239, 14)
        Me.Label38.TabIndex = 388
        Me.Label38.Text = "Employer's Federal EIN"
        Me.txtFederalNum.AcceptsReturn = True
        Me.txtFederalNum.BackColor = System.Drawing.Color.White
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFederalNum.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFederalNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFederalNum.Location = New System.Drawing.Point(16, 14)
        Me.txtFederalNum.MaxLength = 11
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFederalNum.Size = New System.Drawing.Size(110, 14)
        Me.txtFederalNum.TabIndex = 343
        Me.txtFederalNum.TabStop = False
        Me.txtFederalNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtFilerName)
        Me.Panel2.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel2.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel2.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Location = New System.Drawing.Point(6, 38)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(282, 115)
        Me.Panel2.TabIndex = 1420
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label4.Location = New System.Drawing.Point(1, 1)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(13, 14)
        Me.Label4.TabIndex = 1410
        Me.Label4.Text = "a"
        Me.txtFilerName.AcceptsReturn = True
        Me.txtFilerName.BackColor = System.Drawing.Color.White
        Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerName.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerName.Location = New System.Drawing.Point(7, 20)
        Me.txtFilerName.MaxLength = 0
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerName.Size = New System.Drawing.Size(265, 14)
        Me.txtFilerName.TabIndex = 348
        Me.txtFilerName.TabStop = False
        Me.txtFilerAddressLine1.AcceptsReturn = True
        Me.txtFilerAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(7, 36)
        Me.txtFilerAddressLine1.MaxLength = 0
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(265, 14)
        Me.txtFilerAddressLine1.TabIndex = 349
        Me.txtFilerAddressLine1.TabStop = False
        Me.txtFilerAddressLine2.AcceptsReturn = True
        Me.txtFilerAddressLine2.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(7, 52)
        Me.txtFilerAddressLine2.MaxLength = 0
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(265, 14)
        Me.txtFilerAddressLine2.TabIndex = 350
        Me.txtFilerAddressLine2.TabStop = False
        Me.txtFilerAddressCityStateZip.AcceptsReturn = True
        Me.txtFilerAddressCityStateZip.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(7, 68)
        Me.txtFilerAddressCityStateZip.MaxLength = 0
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(265, 14)
        Me.txtFilerAddressCityStateZip.TabIndex = 351
        Me.txtFilerAddressCityStateZip.TabStop = False
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label37.Location = New System.Drawing.Point(15, 1)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(251, 16)
        Me.Label37.TabIndex = 1409
        Me.Label37.Text = "Employer’s name, address, and ZIP code"
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Location = New System.Drawing.Point(287, 101)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(279, 20)
        Me.Panel1.TabIndex = 1750
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label12.Location = New System.Drawing.Point(3, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(270, 14)
        Me.Label12.TabIndex = 393
        Me.Label12.Text = "Complete boxes f and/or g only if incorrect on form previously filed   ▶"
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.TabPage2.Controls.Add(Me.Panel50)
        Me.TabPage2.Controls.Add(Me.Panel25)
        Me.TabPage2.Controls.Add(Me.Panel46)
        Me.TabPage2.Controls.Add(Me.Panel33)
        Me.TabPage2.Controls.Add(Me.Panel17)
        Me.TabPage2.Controls.Add(Me.Panel22)
        Me.TabPage2.Controls.Add(Me.Panel42)
        Me.TabPage2.Controls.Add(Me.Panel43)
        Me.TabPage2.Controls.Add(Me.Panel44)
        Me.TabPage2.Controls.Add(Me.Panel45)
        Me.TabPage2.Controls.Add(Me.Panel47)
        Me.TabPage2.Controls.Add(Me.Panel48)
        Me.TabPage2.Controls.Add(Me.Panel49)
        Me.TabPage2.Controls.Add(Me.Panel51)
        Me.TabPage2.Controls.Add(Me.Panel41)
        Me.TabPage2.Controls.Add(Me.Panel40)
        Me.TabPage2.Controls.Add(Me.Panel39)
        Me.TabPage2.Controls.Add(Me.Panel32)
        Me.TabPage2.Controls.Add(Me.Panel34)
        Me.TabPage2.Controls.Add(Me.Panel35)
        Me.TabPage2.Controls.Add(Me.Panel36)
        Me.TabPage2.Controls.Add(Me.Panel37)
        Me.TabPage2.Controls.Add(Me.Panel38)
        Me.TabPage2.Controls.Add(Me.Panel23)
        Me.TabPage2.Controls.Add(Me.Panel24)
        Me.TabPage2.Controls.Add(Me.Panel26)
        Me.TabPage2.Controls.Add(Me.Panel28)
        Me.TabPage2.Controls.Add(Me.Panel29)
        Me.TabPage2.Controls.Add(Me.Panel30)
        Me.TabPage2.Controls.Add(Me.Panel31)
        Me.TabPage2.Controls.Add(Me.Panel21)
        Me.TabPage2.Controls.Add(Me.Panel20)
        Me.TabPage2.Controls.Add(Me.Panel19)
        Me.TabPage2.Controls.Add(Me.Panel15)
        Me.TabPage2.Controls.Add(Me.Panel10)
        Me.TabPage2.Controls.Add(Me.Panel9)
        Me.TabPage2.Controls.Add(Me.Panel8)
        Me.TabPage2.Controls.Add(Me.Panel12)
        Me.TabPage2.Controls.Add(Me.Panel7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(644, 344)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "          Federal Data          "
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label195)
        Me.Panel25.Location = New System.Drawing.Point(165, 174)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(160, 31)
        Me.Panel25.TabIndex = 1766
        Me.Panel25.TabStop = True
        Me.Label195.BackColor = System.Drawing.Color.Transparent
        Me.Label195.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label195.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label195.Location = New System.Drawing.Point(1, 0)
        Me.Label195.Name = "Label195"
        Me.Label195.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label195.Size = New System.Drawing.Size(20, 14)
        Me.Label195.TabIndex = 477
        Me.Label195.Text = "9"
        Me.Panel46.BackColor = System.Drawing.Color.Transparent
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Controls.Add(Me.txtDependentCareCorrect)
        Me.Panel46.Controls.Add(Me.Label176)
        Me.Panel46.Controls.Add(Me.Label222)
        Me.Panel46.Controls.Add(Me.Label190)
        Me.Panel46.Location = New System.Drawing.Point(480, 174)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(160, 31)
        Me.Panel46.TabIndex = 1769
        Me.Panel46.TabStop = True
        Me.txtDependentCareCorrect.AcceptsReturn = True
        Me.txtDependentCareCorrect.BackColor = System.Drawing.Color.White
        Me.txtDependentCareCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDependentCareCorrect.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDependentCareCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtDependentCareCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDependentCareCorrect.Location = New System.Drawing.Point(19, 13)
        Me.txtDependentCareCorrect.MaxLength = 12
        Me.txtDependentCareCorrect.Name = "txtDependentCareCorrect"
        Me.txtDependentCareCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDependentCareCorrect.Size = New System.Drawing.Size(110, 14)
        Me.txtDependentCareCorrect.TabIndex = 0
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label176.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label176.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label176.Location = New System.Drawing.Point(16, -1)
        Me.Label176.Name = "Label176"
        Me.Label176.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label176.Size = New System.Drawing.Size(103, 14)
        Me.Label176.TabIndex = 481
        Me.Label176.Text = "Dependent care benefits "
        Me.Label222.BackColor = System.Drawing.Color.Transparent
        Me.Label222.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label222.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label222.Location = New System.Drawing.Point(2, 14)
        Me.Label222.Name = "Label222"
        Me.Label222.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label222.Size = New System.Drawing.Size(14, 14)
        Me.Label222.TabIndex = 485
        Me.Label222.Text = "$"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label190.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label190.Location = New System.Drawing.Point(0, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label190.Size = New System.Drawing.Size(20, 14)
        Me.Label190.TabIndex = 484
        Me.Label190.Text = "10"
        Me.Panel33.BackColor = System.Drawing.Color.Transparent
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.txtDependentCareReported)
        Me.Panel33.Controls.Add(Me.Label166)
        Me.Panel33.Controls.Add(Me.Label217)
        Me.Panel33.Controls.Add(Me.Label165)
        Me.Panel33.Location = New System.Drawing.Point(324, 174)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(157, 31)
        Me.Panel33.TabIndex = 1768
        Me.Panel33.TabStop = True
        Me.txtDependentCareReported.AcceptsReturn = True
        Me.txtDependentCareReported.BackColor = System.Drawing.Color.White
        Me.txtDependentCareReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDependentCareReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDependentCareReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtDependentCareReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDependentCareReported.Location = New System.Drawing.Point(19, 13)
        Me.txtDependentCareReported.MaxLength = 12
        Me.txtDependentCareReported.Name = "txtDependentCareReported"
        Me.txtDependentCareReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDependentCareReported.Size = New System.Drawing.Size(110, 14)
        Me.txtDependentCareReported.TabIndex = 0
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label166.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label166.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label166.Location = New System.Drawing.Point(16, -1)
        Me.Label166.Name = "Label166"
        Me.Label166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label166.Size = New System.Drawing.Size(103, 14)
        Me.Label166.TabIndex = 481
        Me.Label166.Text = "Dependent care benefits "
        Me.Label217.BackColor = System.Drawing.Color.Transparent
        Me.Label217.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label217.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label217.Location = New System.Drawing.Point(2, 14)
        Me.Label217.Name = "Label217"
        Me.Label217.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label217.Size = New System.Drawing.Size(14, 14)
        Me.Label217.TabIndex = 484
        Me.Label217.Text = "$"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label165.BackColor = System.Drawing.Color.Transparent
        Me.Label165.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label165.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label165.Location = New System.Drawing.Point(1, 1)
        Me.Label165.Name = "Label165"
        Me.Label165.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label165.Size = New System.Drawing.Size(20, 14)
        Me.Label165.TabIndex = 482
        Me.Label165.Text = "10"
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label132)
        Me.Panel17.Location = New System.Drawing.Point(6, 174)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(160, 31)
        Me.Panel17.TabIndex = 1757
        Me.Panel17.TabStop = True
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label132.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label132.Location = New System.Drawing.Point(1, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label132.Size = New System.Drawing.Size(20, 14)
        Me.Label132.TabIndex = 476
        Me.Label132.Text = "9"
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.txtOtherAmt1Correct)
        Me.Panel22.Controls.Add(Me.txtOtherAmt2Correct)
        Me.Panel22.Controls.Add(Me.txtOtherAmt3Correct)
        Me.Panel22.Controls.Add(Me.txtOtherLine1Correct)
        Me.Panel22.Controls.Add(Me.Label149)
        Me.Panel22.Controls.Add(Me.Label185)
        Me.Panel22.Controls.Add(Me.txtOtherLine3Correct)
        Me.Panel22.Controls.Add(Me.txtOtherLine2Correct)
        Me.Panel22.Location = New System.Drawing.Point(165, 273)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(160, 67)
        Me.Panel22.TabIndex = 1783
        Me.Panel22.TabStop = True
        Me.txtOtherAmt1Correct.AcceptsReturn = True
        Me.txtOtherAmt1Correct.BackColor = System.Drawing.Color.White
        Me.txtOtherAmt1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherAmt1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherAmt1Correct.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtOtherAmt1Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherAmt1Correct.Location = New System.Drawing.Point(96, 16)
        Me.txtOtherAmt1Correct.MaxLength = 12
        Me.txtOtherAmt1Correct.Name = "txtOtherAmt1Correct"
        Me.txtOtherAmt1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherAmt1Correct.Size = New System.Drawing.Size(60, 13)
        Me.txtOtherAmt1Correct.TabIndex = 1
        Me.txtOtherAmt1Correct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtOtherAmt2Correct.AcceptsReturn = True
        Me.txtOtherAmt2Correct.BackColor = System.Drawing.Color.White
        Me.txtOtherAmt2Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherAmt2Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherAmt2Correct.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtOtherAmt2Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherAmt2Correct.Location = New System.Drawing.Point(96, 32)
        Me.txtOtherAmt2Correct.MaxLength = 12
        Me.txtOtherAmt2Correct.Name = "txtOtherAmt2Correct"
        Me.txtOtherAmt2Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherAmt2Correct.Size = New System.Drawing.Size(60, 13)
        Me.txtOtherAmt2Correct.TabIndex = 3
        Me.txtOtherAmt2Correct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtOtherAmt3Correct.AcceptsReturn = True
        Me.txtOtherAmt3Correct.BackColor = System.Drawing.Color.White
        Me.txtOtherAmt3Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherAmt3Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherAmt3Correct.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtOtherAmt3Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherAmt3Correct.Location = New System.Drawing.Point(96, 48)
        Me.txtOtherAmt3Correct.MaxLength = 12
        Me.txtOtherAmt3Correct.Name = "txtOtherAmt3Correct"
        Me.txtOtherAmt3Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherAmt3Correct.Size = New System.Drawing.Size(60, 13)
        Me.txtOtherAmt3Correct.TabIndex = 5
        Me.txtOtherAmt3Correct.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtOtherLine1Correct.AcceptsReturn = True
        Me.txtOtherLine1Correct.BackColor = System.Drawing.Color.White
        Me.txtOtherLine1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherLine1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherLine1Correct.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtOtherLine1Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherLine1Correct.Location = New System.Drawing.Point(2, 16)
        Me.txtOtherLine1Correct.MaxLength = 14
        Me.txtOtherLine1Correct.Name = "txtOtherLine1Correct"
        Me.txtOtherLine1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherLine1Correct.Size = New System.Drawing.Size(92, 13)
        Me.txtOtherLine1Correct.TabIndex = 0
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label149.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label149.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label149.Location = New System.Drawing.Point(16, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label149.Size = New System.Drawing.Size(116, 13)
        Me.Label149.TabIndex = 489
        Me.Label149.Text = " Other (see instructions)"
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label185.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label185.Location = New System.Drawing.Point(0, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label185.Size = New System.Drawing.Size(20, 14)
        Me.Label185.TabIndex = 494
        Me.Label185.Text = "14"
        Me.txtOtherLine3Correct.AcceptsReturn = True
        Me.txtOtherLine3Correct.BackColor = System.Drawing.Color.White
        Me.txtOtherLine3Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherLine3Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherLine3Correct.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtOtherLine3Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherLine3Correct.Location = New System.Drawing.Point(2, 48)
        Me.txtOtherLine3Correct.MaxLength = 14
        Me.txtOtherLine3Correct.Name = "txtOtherLine3Correct"
        Me.txtOtherLine3Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherLine3Correct.Size = New System.Drawing.Size(92, 13)
        Me.txtOtherLine3Correct.TabIndex = 4
        Me.txtOtherLine2Correct.AcceptsReturn = True
        Me.txtOtherLine2Correct.BackColor = System.Drawing.Color.White
        Me.txtOtherLine2Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherLine2Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherLine2Correct.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtOtherLine2Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherLine2Correct.Location = New System.Drawing.Point(2, 32)
        Me.txtOtherLine2Correct.MaxLength = 14
        Me.txtOtherLine2Correct.Name = "txtOtherLine2Correct"
        Me.txtOtherLine2Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherLine2Correct.Size = New System.Drawing.Size(92, 13)
        Me.txtOtherLine2Correct.TabIndex = 2
        Me.Panel42.BackColor = System.Drawing.Color.Transparent
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.Label194)
        Me.Panel42.Controls.Add(Me.txtCorrectCodeD)
        Me.Panel42.Controls.Add(Me.txtCorrectAmtD)
        Me.Panel42.Location = New System.Drawing.Point(480, 305)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(160, 35)
        Me.Panel42.TabIndex = 1779
        Me.Panel42.TabStop = True
        Me.Label194.BackColor = System.Drawing.Color.Transparent
        Me.Label194.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label194.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label194.Location = New System.Drawing.Point(-1, -1)
        Me.Label194.Name = "Label194"
        Me.Label194.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label194.Size = New System.Drawing.Size(28, 14)
        Me.Label194.TabIndex = 488
        Me.Label194.Text = "12d"
        Me.txtCorrectCodeD.AcceptsReturn = True
        Me.txtCorrectCodeD.BackColor = System.Drawing.Color.White
        Me.txtCorrectCodeD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCorrectCodeD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCorrectCodeD.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCorrectCodeD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrectCodeD.Location = New System.Drawing.Point(6, 16)
        Me.txtCorrectCodeD.MaxLength = 2
        Me.txtCorrectCodeD.Name = "txtCorrectCodeD"
        Me.txtCorrectCodeD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorrectCodeD.Size = New System.Drawing.Size(35, 14)
        Me.txtCorrectCodeD.TabIndex = 0
        Me.txtCorrectCodeD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCorrectAmtD.AcceptsReturn = True
        Me.txtCorrectAmtD.BackColor = System.Drawing.Color.White
        Me.txtCorrectAmtD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCorrectAmtD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCorrectAmtD.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCorrectAmtD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrectAmtD.Location = New System.Drawing.Point(47, 16)
        Me.txtCorrectAmtD.MaxLength = 12
        Me.txtCorrectAmtD.Name = "txtCorrectAmtD"
        Me.txtCorrectAmtD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorrectAmtD.Size = New System.Drawing.Size(100, 14)
        Me.txtCorrectAmtD.TabIndex = 1
        Me.Panel43.BackColor = System.Drawing.Color.Transparent
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Controls.Add(Me.Label193)
        Me.Panel43.Controls.Add(Me.txtCorrectCodeC)
        Me.Panel43.Controls.Add(Me.txtCorrectAmtC)
        Me.Panel43.Location = New System.Drawing.Point(480, 273)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(160, 33)
        Me.Panel43.TabIndex = 1777
        Me.Panel43.TabStop = True
        Me.Label193.BackColor = System.Drawing.Color.Transparent
        Me.Label193.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label193.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label193.Location = New System.Drawing.Point(-1, -1)
        Me.Label193.Name = "Label193"
        Me.Label193.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label193.Size = New System.Drawing.Size(28, 14)
        Me.Label193.TabIndex = 488
        Me.Label193.Text = "12c"
        Me.txtCorrectCodeC.AcceptsReturn = True
        Me.txtCorrectCodeC.BackColor = System.Drawing.Color.White
        Me.txtCorrectCodeC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCorrectCodeC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCorrectCodeC.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCorrectCodeC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrectCodeC.Location = New System.Drawing.Point(6, 14)
        Me.txtCorrectCodeC.MaxLength = 2
        Me.txtCorrectCodeC.Name = "txtCorrectCodeC"
        Me.txtCorrectCodeC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorrectCodeC.Size = New System.Drawing.Size(35, 14)
        Me.txtCorrectCodeC.TabIndex = 0
        Me.txtCorrectCodeC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCorrectAmtC.AcceptsReturn = True
        Me.txtCorrectAmtC.BackColor = System.Drawing.Color.White
        Me.txtCorrectAmtC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCorrectAmtC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCorrectAmtC.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCorrectAmtC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrectAmtC.Location = New System.Drawing.Point(47, 14)
        Me.txtCorrectAmtC.MaxLength = 12
        Me.txtCorrectAmtC.Name = "txtCorrectAmtC"
        Me.txtCorrectAmtC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorrectAmtC.Size = New System.Drawing.Size(100, 14)
        Me.txtCorrectAmtC.TabIndex = 1
        Me.Panel44.BackColor = System.Drawing.Color.Transparent
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Controls.Add(Me.Label192)
        Me.Panel44.Controls.Add(Me.txtCorrectCodeB)
        Me.Panel44.Controls.Add(Me.txtCorrectAmtB)
        Me.Panel44.Location = New System.Drawing.Point(480, 236)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(160, 38)
        Me.Panel44.TabIndex = 1775
        Me.Panel44.TabStop = True
        Me.Label192.BackColor = System.Drawing.Color.Transparent
        Me.Label192.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label192.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label192.Location = New System.Drawing.Point(-1, -1)
        Me.Label192.Name = "Label192"
        Me.Label192.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label192.Size = New System.Drawing.Size(26, 14)
        Me.Label192.TabIndex = 487
        Me.Label192.Text = "12b"
        Me.txtCorrectCodeB.AcceptsReturn = True
        Me.txtCorrectCodeB.BackColor = System.Drawing.Color.White
        Me.txtCorrectCodeB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCorrectCodeB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCorrectCodeB.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCorrectCodeB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrectCodeB.Location = New System.Drawing.Point(6, 19)
        Me.txtCorrectCodeB.MaxLength = 2
        Me.txtCorrectCodeB.Name = "txtCorrectCodeB"
        Me.txtCorrectCodeB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorrectCodeB.Size = New System.Drawing.Size(35, 14)
        Me.txtCorrectCodeB.TabIndex = 0
        Me.txtCorrectCodeB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCorrectAmtB.AcceptsReturn = True
        Me.txtCorrectAmtB.BackColor = System.Drawing.Color.White
        Me.txtCorrectAmtB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCorrectAmtB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCorrectAmtB.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCorrectAmtB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrectAmtB.Location = New System.Drawing.Point(47, 19)
        Me.txtCorrectAmtB.MaxLength = 12
        Me.txtCorrectAmtB.Name = "txtCorrectAmtB"
        Me.txtCorrectAmtB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorrectAmtB.Size = New System.Drawing.Size(100, 14)
        Me.txtCorrectAmtB.TabIndex = 1
        Me.Panel45.BackColor = System.Drawing.Color.Transparent
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.txtCorrectCodeA)
        Me.Panel45.Controls.Add(Me.txtCorrectAmtA)
        Me.Panel45.Controls.Add(Me.Label155)
        Me.Panel45.Controls.Add(Me.Label191)
        Me.Panel45.Location = New System.Drawing.Point(480, 203)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(160, 34)
        Me.Panel45.TabIndex = 1773
        Me.Panel45.TabStop = True
        Me.txtCorrectCodeA.AcceptsReturn = True
        Me.txtCorrectCodeA.BackColor = System.Drawing.Color.White
        Me.txtCorrectCodeA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCorrectCodeA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCorrectCodeA.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCorrectCodeA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrectCodeA.Location = New System.Drawing.Point(6, 15)
        Me.txtCorrectCodeA.MaxLength = 2
        Me.txtCorrectCodeA.Name = "txtCorrectCodeA"
        Me.txtCorrectCodeA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorrectCodeA.Size = New System.Drawing.Size(35, 14)
        Me.txtCorrectCodeA.TabIndex = 0
        Me.txtCorrectCodeA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCorrectAmtA.AcceptsReturn = True
        Me.txtCorrectAmtA.BackColor = System.Drawing.Color.White
        Me.txtCorrectAmtA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCorrectAmtA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCorrectAmtA.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCorrectAmtA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCorrectAmtA.Location = New System.Drawing.Point(47, 15)
        Me.txtCorrectAmtA.MaxLength = 12
        Me.txtCorrectAmtA.Name = "txtCorrectAmtA"
        Me.txtCorrectAmtA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorrectAmtA.Size = New System.Drawing.Size(100, 14)
        Me.txtCorrectAmtA.TabIndex = 1
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label155.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label155.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label155.Location = New System.Drawing.Point(20, -1)
        Me.Label155.Name = "Label155"
        Me.Label155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label155.Size = New System.Drawing.Size(116, 13)
        Me.Label155.TabIndex = 481
        Me.Label155.Text = "See instructions for box 12 "
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label191.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label191.Location = New System.Drawing.Point(-1, -1)
        Me.Label191.Name = "Label191"
        Me.Label191.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label191.Size = New System.Drawing.Size(28, 14)
        Me.Label191.TabIndex = 486
        Me.Label191.Text = "12a"
        Me.Panel47.BackColor = System.Drawing.Color.Transparent
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Controls.Add(Me.Label221)
        Me.Panel47.Controls.Add(Me.Label189)
        Me.Panel47.Controls.Add(Me.txtAllocatedTipsCorrect)
        Me.Panel47.Controls.Add(Me.Label178)
        Me.Panel47.Location = New System.Drawing.Point(480, 144)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(160, 32)
        Me.Panel47.TabIndex = 1767
        Me.Panel47.TabStop = True
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label221.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label221.Location = New System.Drawing.Point(2, 14)
        Me.Label221.Name = "Label221"
        Me.Label221.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label221.Size = New System.Drawing.Size(14, 14)
        Me.Label221.TabIndex = 485
        Me.Label221.Text = "$"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label189.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label189.Location = New System.Drawing.Point(1, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label189.Size = New System.Drawing.Size(10, 14)
        Me.Label189.TabIndex = 484
        Me.Label189.Text = "8"
        Me.txtAllocatedTipsCorrect.AcceptsReturn = True
        Me.txtAllocatedTipsCorrect.BackColor = System.Drawing.Color.White
        Me.txtAllocatedTipsCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAllocatedTipsCorrect.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAllocatedTipsCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAllocatedTipsCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAllocatedTipsCorrect.Location = New System.Drawing.Point(19, 13)
        Me.txtAllocatedTipsCorrect.MaxLength = 12
        Me.txtAllocatedTipsCorrect.Name = "txtAllocatedTipsCorrect"
        Me.txtAllocatedTipsCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAllocatedTipsCorrect.Size = New System.Drawing.Size(110, 14)
        Me.txtAllocatedTipsCorrect.TabIndex = 0
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label178.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label178.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label178.Location = New System.Drawing.Point(16, -1)
        Me.Label178.Name = "Label178"
        Me.Label178.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label178.Size = New System.Drawing.Size(61, 14)
        Me.Label178.TabIndex = 481
        Me.Label178.Text = " Allocated tips "
        Me.Panel48.BackColor = System.Drawing.Color.Transparent
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Controls.Add(Me.txtMedicareTaxCorrect)
        Me.Panel48.Controls.Add(Me.Label220)
        Me.Panel48.Controls.Add(Me.Label188)
        Me.Panel48.Controls.Add(Me.Label180)
        Me.Panel48.Location = New System.Drawing.Point(480, 113)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(160, 32)
        Me.Panel48.TabIndex = 1763
        Me.Panel48.TabStop = True
        Me.txtMedicareTaxCorrect.AcceptsReturn = True
        Me.txtMedicareTaxCorrect.BackColor = System.Drawing.Color.White
        Me.txtMedicareTaxCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMedicareTaxCorrect.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMedicareTaxCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtMedicareTaxCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMedicareTaxCorrect.Location = New System.Drawing.Point(19, 13)
        Me.txtMedicareTaxCorrect.MaxLength = 12
        Me.txtMedicareTaxCorrect.Name = "txtMedicareTaxCorrect"
        Me.txtMedicareTaxCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMedicareTaxCorrect.Size = New System.Drawing.Size(110, 14)
        Me.txtMedicareTaxCorrect.TabIndex = 0
        Me.Label220.BackColor = System.Drawing.Color.Transparent
        Me.Label220.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label220.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label220.Location = New System.Drawing.Point(2, 14)
        Me.Label220.Name = "Label220"
        Me.Label220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label220.Size = New System.Drawing.Size(14, 14)
        Me.Label220.TabIndex = 485
        Me.Label220.Text = "$"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label188.BackColor = System.Drawing.Color.Transparent
        Me.Label188.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label188.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label188.Location = New System.Drawing.Point(1, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label188.Size = New System.Drawing.Size(14, 14)
        Me.Label188.TabIndex = 484
        Me.Label188.Text = "6"
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label180.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label180.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label180.Location = New System.Drawing.Point(16, -1)
        Me.Label180.Name = "Label180"
        Me.Label180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label180.Size = New System.Drawing.Size(94, 14)
        Me.Label180.TabIndex = 481
        Me.Label180.Text = " Medicare tax withheld "
        Me.Panel49.BackColor = System.Drawing.Color.Transparent
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Controls.Add(Me.Label219)
        Me.Panel49.Controls.Add(Me.Label187)
        Me.Panel49.Controls.Add(Me.txtSStaxCorrect)
        Me.Panel49.Controls.Add(Me.Label182)
        Me.Panel49.Location = New System.Drawing.Point(480, 84)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(160, 31)
        Me.Panel49.TabIndex = 1759
        Me.Panel49.TabStop = True
        Me.Label219.BackColor = System.Drawing.Color.Transparent
        Me.Label219.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label219.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label219.Location = New System.Drawing.Point(2, 14)
        Me.Label219.Name = "Label219"
        Me.Label219.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label219.Size = New System.Drawing.Size(14, 14)
        Me.Label219.TabIndex = 485
        Me.Label219.Text = "$"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label187.BackColor = System.Drawing.Color.Transparent
        Me.Label187.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label187.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label187.Location = New System.Drawing.Point(1, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label187.Size = New System.Drawing.Size(10, 14)
        Me.Label187.TabIndex = 484
        Me.Label187.Text = "4"
        Me.txtSStaxCorrect.AcceptsReturn = True
        Me.txtSStaxCorrect.BackColor = System.Drawing.Color.White
        Me.txtSStaxCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSStaxCorrect.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSStaxCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtSStaxCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSStaxCorrect.Location = New System.Drawing.Point(19, 13)
        Me.txtSStaxCorrect.MaxLength = 12
        Me.txtSStaxCorrect.Name = "txtSStaxCorrect"
        Me.txtSStaxCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSStaxCorrect.Size = New System.Drawing.Size(110, 14)
        Me.txtSStaxCorrect.TabIndex = 0
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label182.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label182.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label182.Location = New System.Drawing.Point(16, -1)
        Me.Label182.Name = "Label182"
        Me.Label182.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label182.Size = New System.Drawing.Size(116, 13)
        Me.Label182.TabIndex = 481
        Me.Label182.Text = " Social security tax withheld "
        Me.Panel51.BackColor = System.Drawing.Color.Transparent
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Controls.Add(Me.Label218)
        Me.Panel51.Controls.Add(Me.Label186)
        Me.Panel51.Controls.Add(Me.txtFederalTaxCorrect)
        Me.Panel51.Controls.Add(Me.Label184)
        Me.Panel51.Location = New System.Drawing.Point(480, 55)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(160, 31)
        Me.Panel51.TabIndex = 1755
        Me.Panel51.TabStop = True
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label218.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label218.Location = New System.Drawing.Point(2, 13)
        Me.Label218.Name = "Label218"
        Me.Label218.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label218.Size = New System.Drawing.Size(14, 14)
        Me.Label218.TabIndex = 485
        Me.Label218.Text = "$"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label186.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label186.Location = New System.Drawing.Point(1, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label186.Size = New System.Drawing.Size(10, 14)
        Me.Label186.TabIndex = 484
        Me.Label186.Text = "2"
        Me.txtFederalTaxCorrect.AcceptsReturn = True
        Me.txtFederalTaxCorrect.BackColor = System.Drawing.Color.White
        Me.txtFederalTaxCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFederalTaxCorrect.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFederalTaxCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFederalTaxCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFederalTaxCorrect.Location = New System.Drawing.Point(19, 12)
        Me.txtFederalTaxCorrect.MaxLength = 12
        Me.txtFederalTaxCorrect.Name = "txtFederalTaxCorrect"
        Me.txtFederalTaxCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFederalTaxCorrect.Size = New System.Drawing.Size(110, 14)
        Me.txtFederalTaxCorrect.TabIndex = 0
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.Transparent
        Me.Label184.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label184.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label184.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label184.Location = New System.Drawing.Point(16, -2)
        Me.Label184.Name = "Label184"
        Me.Label184.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label184.Size = New System.Drawing.Size(118, 14)
        Me.Label184.TabIndex = 481
        Me.Label184.Text = " Federal income tax withheld "
        Me.Panel50.BackColor = System.Drawing.Color.Transparent
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Controls.Add(Me.Label122)
        Me.Panel50.Location = New System.Drawing.Point(480, 37)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(160, 19)
        Me.Panel50.TabIndex = 1781
        Me.Panel50.TabStop = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label122.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label122.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label122.Location = New System.Drawing.Point(16, 1)
        Me.Label122.Name = "Label122"
        Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label122.Size = New System.Drawing.Size(127, 15)
        Me.Label122.TabIndex = 400
        Me.Label122.Text = "Correct information"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel41.BackColor = System.Drawing.Color.Transparent
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.txtReportedCodeD)
        Me.Panel41.Controls.Add(Me.txtReportedAmtD)
        Me.Panel41.Controls.Add(Me.Label173)
        Me.Panel41.Location = New System.Drawing.Point(324, 305)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(157, 35)
        Me.Panel41.TabIndex = 1778
        Me.Panel41.TabStop = True
        Me.txtReportedCodeD.AcceptsReturn = True
        Me.txtReportedCodeD.BackColor = System.Drawing.Color.White
        Me.txtReportedCodeD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReportedCodeD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReportedCodeD.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtReportedCodeD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReportedCodeD.Location = New System.Drawing.Point(6, 16)
        Me.txtReportedCodeD.MaxLength = 2
        Me.txtReportedCodeD.Name = "txtReportedCodeD"
        Me.txtReportedCodeD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReportedCodeD.Size = New System.Drawing.Size(35, 14)
        Me.txtReportedCodeD.TabIndex = 0
        Me.txtReportedCodeD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtReportedAmtD.AcceptsReturn = True
        Me.txtReportedAmtD.BackColor = System.Drawing.Color.White
        Me.txtReportedAmtD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReportedAmtD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReportedAmtD.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtReportedAmtD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReportedAmtD.Location = New System.Drawing.Point(47, 16)
        Me.txtReportedAmtD.MaxLength = 12
        Me.txtReportedAmtD.Name = "txtReportedAmtD"
        Me.txtReportedAmtD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReportedAmtD.Size = New System.Drawing.Size(100, 14)
        Me.txtReportedAmtD.TabIndex = 1
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label173.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label173.Location = New System.Drawing.Point(-1, -1)
        Me.Label173.Name = "Label173"
        Me.Label173.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label173.Size = New System.Drawing.Size(28, 14)
        Me.Label173.TabIndex = 482
        Me.Label173.Text = "12d"
        Me.Panel40.BackColor = System.Drawing.Color.Transparent
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.txtReportedCodeC)
        Me.Panel40.Controls.Add(Me.txtReportedAmtC)
        Me.Panel40.Controls.Add(Me.Label171)
        Me.Panel40.Location = New System.Drawing.Point(324, 273)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(157, 33)
        Me.Panel40.TabIndex = 1776
        Me.Panel40.TabStop = True
        Me.txtReportedCodeC.AcceptsReturn = True
        Me.txtReportedCodeC.BackColor = System.Drawing.Color.White
        Me.txtReportedCodeC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReportedCodeC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReportedCodeC.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtReportedCodeC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReportedCodeC.Location = New System.Drawing.Point(6, 14)
        Me.txtReportedCodeC.MaxLength = 2
        Me.txtReportedCodeC.Name = "txtReportedCodeC"
        Me.txtReportedCodeC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReportedCodeC.Size = New System.Drawing.Size(35, 14)
        Me.txtReportedCodeC.TabIndex = 0
        Me.txtReportedCodeC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtReportedAmtC.AcceptsReturn = True
        Me.txtReportedAmtC.BackColor = System.Drawing.Color.White
        Me.txtReportedAmtC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReportedAmtC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReportedAmtC.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtReportedAmtC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReportedAmtC.Location = New System.Drawing.Point(47, 14)
        Me.txtReportedAmtC.MaxLength = 12
        Me.txtReportedAmtC.Name = "txtReportedAmtC"
        Me.txtReportedAmtC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReportedAmtC.Size = New System.Drawing.Size(100, 14)
        Me.txtReportedAmtC.TabIndex = 1
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label171.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label171.Location = New System.Drawing.Point(-1, -1)
        Me.Label171.Name = "Label171"
        Me.Label171.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label171.Size = New System.Drawing.Size(28, 14)
        Me.Label171.TabIndex = 482
        Me.Label171.Text = "12c"
        Me.Panel39.BackColor = System.Drawing.Color.Transparent
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.txtReportedCodeB)
        Me.Panel39.Controls.Add(Me.txtReportedAmtB)
        Me.Panel39.Controls.Add(Me.Label169)
        Me.Panel39.Location = New System.Drawing.Point(324, 236)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(157, 38)
        Me.Panel39.TabIndex = 1774
        Me.Panel39.TabStop = True
        Me.txtReportedCodeB.AcceptsReturn = True
        Me.txtReportedCodeB.BackColor = System.Drawing.Color.White
        Me.txtReportedCodeB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReportedCodeB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtReportedCodeB.Font = New System.Drawing.Font("Courier New", 9.0!)
    End Sub

End Class
