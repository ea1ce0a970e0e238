Partial Class IrsForm1095Cuc
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.Label119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label119.Size = New System.Drawing.Size(171, 28)
        Me.Label119.TabIndex = 400
        Me.Label119.Text = "(a) Name of covered individual(s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "First name, middle initial, last na" &
    "me"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.Transparent
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Controls.Add(Me.Label122)
        Me.Panel50.Location = New System.Drawing.Point(322, 71)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(45, 58)
        Me.Panel50.TabIndex = 1781
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label122.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label122.Location = New System.Drawing.Point(0, 3)
        Me.Label122.Name = "Label122"
        Me.Label122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label122.Size = New System.Drawing.Size(42, 50)
        Me.Label122.TabIndex = 400
        Me.Label122.Text = "(d) Covered all 12 months"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Transparent
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Controls.Add(Me.Label121)
        Me.Panel37.Location = New System.Drawing.Point(253, 71)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(71, 58)
        Me.Panel37.TabIndex = 1771
        Me.Panel37.TabStop = True
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label121.Location = New System.Drawing.Point(1, 3)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label121.Size = New System.Drawing.Size(66, 50)
        Me.Label121.TabIndex = 400
        Me.Label121.Text = "(c) DOB (If SSN or other TIN is not available)"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Transparent
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label120)
        Me.Panel30.Location = New System.Drawing.Point(183, 71)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(72, 58)
        Me.Panel30.TabIndex = 1762
        Me.Panel30.TabStop = True
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label120.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label120.Location = New System.Drawing.Point(3, 3)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label120.Size = New System.Drawing.Size(62, 30)
        Me.Label120.TabIndex = 400
        Me.Label120.Text = "(b) SSN or other TIN"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.Panel296)
        Me.TabPage3.Controls.Add(Me.Panel312)
        Me.TabPage3.Controls.Add(Me.Panel328)
        Me.TabPage3.Controls.Add(Me.Panel344)
        Me.TabPage3.Controls.Add(Me.Panel360)
        Me.TabPage3.Controls.Add(Me.Panel376)
        Me.TabPage3.Controls.Add(Me.Panel67)
        Me.TabPage3.Controls.Add(Me.Panel83)
        Me.TabPage3.Controls.Add(Me.Panel215)
        Me.TabPage3.Controls.Add(Me.Panel231)
        Me.TabPage3.Controls.Add(Me.Panel247)
        Me.TabPage3.Controls.Add(Me.Panel280)
        Me.TabPage3.Controls.Add(Me.Panel279)
        Me.TabPage3.Controls.Add(Me.Panel281)
        Me.TabPage3.Controls.Add(Me.Panel282)
        Me.TabPage3.Controls.Add(Me.Panel283)
        Me.TabPage3.Controls.Add(Me.Panel284)
        Me.TabPage3.Controls.Add(Me.Panel285)
        Me.TabPage3.Controls.Add(Me.Panel286)
        Me.TabPage3.Controls.Add(Me.Panel287)
        Me.TabPage3.Controls.Add(Me.Panel288)
        Me.TabPage3.Controls.Add(Me.Panel289)
        Me.TabPage3.Controls.Add(Me.Panel290)
        Me.TabPage3.Controls.Add(Me.Panel291)
        Me.TabPage3.Controls.Add(Me.Panel292)
        Me.TabPage3.Controls.Add(Me.Panel293)
        Me.TabPage3.Controls.Add(Me.Panel294)
        Me.TabPage3.Controls.Add(Me.Panel295)
        Me.TabPage3.Controls.Add(Me.Panel297)
        Me.TabPage3.Controls.Add(Me.Panel298)
        Me.TabPage3.Controls.Add(Me.Panel299)
        Me.TabPage3.Controls.Add(Me.Panel300)
        Me.TabPage3.Controls.Add(Me.Panel301)
        Me.TabPage3.Controls.Add(Me.Panel302)
        Me.TabPage3.Controls.Add(Me.Panel303)
        Me.TabPage3.Controls.Add(Me.Panel304)
        Me.TabPage3.Controls.Add(Me.Panel305)
        Me.TabPage3.Controls.Add(Me.Panel306)
        Me.TabPage3.Controls.Add(Me.Panel307)
        Me.TabPage3.Controls.Add(Me.Panel308)
        Me.TabPage3.Controls.Add(Me.Panel309)
        Me.TabPage3.Controls.Add(Me.Panel310)
        Me.TabPage3.Controls.Add(Me.Panel311)
        Me.TabPage3.Controls.Add(Me.Panel313)
        Me.TabPage3.Controls.Add(Me.Panel314)
        Me.TabPage3.Controls.Add(Me.Panel315)
        Me.TabPage3.Controls.Add(Me.Panel316)
        Me.TabPage3.Controls.Add(Me.Panel317)
        Me.TabPage3.Controls.Add(Me.Panel318)
        Me.TabPage3.Controls.Add(Me.Panel319)
        Me.TabPage3.Controls.Add(Me.Panel320)
        Me.TabPage3.Controls.Add(Me.Panel321)
        Me.TabPage3.Controls.Add(Me.Panel322)
        Me.TabPage3.Controls.Add(Me.Panel323)
        Me.TabPage3.Controls.Add(Me.Panel324)
        Me.TabPage3.Controls.Add(Me.Panel325)
        Me.TabPage3.Controls.Add(Me.Panel326)
        Me.TabPage3.Controls.Add(Me.Panel327)
        Me.TabPage3.Controls.Add(Me.Panel329)
        Me.TabPage3.Controls.Add(Me.Panel330)
        Me.TabPage3.Controls.Add(Me.Panel331)
        Me.TabPage3.Controls.Add(Me.Panel332)
        Me.TabPage3.Controls.Add(Me.Panel333)
        Me.TabPage3.Controls.Add(Me.Panel334)
        Me.TabPage3.Controls.Add(Me.Panel335)
        Me.TabPage3.Controls.Add(Me.Panel336)
        Me.TabPage3.Controls.Add(Me.Panel337)
        Me.TabPage3.Controls.Add(Me.Panel338)
        Me.TabPage3.Controls.Add(Me.Panel339)
        Me.TabPage3.Controls.Add(Me.Panel340)
        Me.TabPage3.Controls.Add(Me.Panel341)
        Me.TabPage3.Controls.Add(Me.Panel342)
        Me.TabPage3.Controls.Add(Me.Panel343)
        Me.TabPage3.Controls.Add(Me.Panel345)
        Me.TabPage3.Controls.Add(Me.Panel346)
        Me.TabPage3.Controls.Add(Me.Panel347)
        Me.TabPage3.Controls.Add(Me.Panel348)
        Me.TabPage3.Controls.Add(Me.Panel349)
        Me.TabPage3.Controls.Add(Me.Panel350)
        Me.TabPage3.Controls.Add(Me.Panel351)
        Me.TabPage3.Controls.Add(Me.Panel352)
        Me.TabPage3.Controls.Add(Me.Panel353)
        Me.TabPage3.Controls.Add(Me.Panel354)
        Me.TabPage3.Controls.Add(Me.Panel355)
        Me.TabPage3.Controls.Add(Me.Panel356)
        Me.TabPage3.Controls.Add(Me.Panel357)
        Me.TabPage3.Controls.Add(Me.Panel358)
        Me.TabPage3.Controls.Add(Me.Panel359)
        Me.TabPage3.Controls.Add(Me.Panel361)
        Me.TabPage3.Controls.Add(Me.Panel362)
        Me.TabPage3.Controls.Add(Me.Panel363)
        Me.TabPage3.Controls.Add(Me.Panel364)
        Me.TabPage3.Controls.Add(Me.Panel365)
        Me.TabPage3.Controls.Add(Me.Panel366)
        Me.TabPage3.Controls.Add(Me.Panel367)
        Me.TabPage3.Controls.Add(Me.Panel368)
        Me.TabPage3.Controls.Add(Me.Panel369)
        Me.TabPage3.Controls.Add(Me.Panel370)
        Me.TabPage3.Controls.Add(Me.Panel371)
        Me.TabPage3.Controls.Add(Me.Panel372)
        Me.TabPage3.Controls.Add(Me.Panel373)
        Me.TabPage3.Controls.Add(Me.Panel374)
        Me.TabPage3.Controls.Add(Me.Panel375)
        Me.TabPage3.Controls.Add(Me.Label93)
        Me.TabPage3.Controls.Add(Me.Panel52)
        Me.TabPage3.Controls.Add(Me.Panel53)
        Me.TabPage3.Controls.Add(Me.Panel54)
        Me.TabPage3.Controls.Add(Me.Panel55)
        Me.TabPage3.Controls.Add(Me.Panel56)
        Me.TabPage3.Controls.Add(Me.Panel57)
        Me.TabPage3.Controls.Add(Me.Panel58)
        Me.TabPage3.Controls.Add(Me.Panel59)
        Me.TabPage3.Controls.Add(Me.Panel60)
        Me.TabPage3.Controls.Add(Me.Panel61)
        Me.TabPage3.Controls.Add(Me.Panel62)
        Me.TabPage3.Controls.Add(Me.Panel63)
        Me.TabPage3.Controls.Add(Me.Panel64)
        Me.TabPage3.Controls.Add(Me.Panel65)
        Me.TabPage3.Controls.Add(Me.Panel66)
        Me.TabPage3.Controls.Add(Me.Panel68)
        Me.TabPage3.Controls.Add(Me.Panel69)
        Me.TabPage3.Controls.Add(Me.Panel70)
        Me.TabPage3.Controls.Add(Me.Panel71)
        Me.TabPage3.Controls.Add(Me.Panel72)
        Me.TabPage3.Controls.Add(Me.Panel73)
        Me.TabPage3.Controls.Add(Me.Panel74)
        Me.TabPage3.Controls.Add(Me.Panel75)
        Me.TabPage3.Controls.Add(Me.Panel76)
        Me.TabPage3.Controls.Add(Me.Panel77)
        Me.TabPage3.Controls.Add(Me.Panel78)
        Me.TabPage3.Controls.Add(Me.Panel79)
        Me.TabPage3.Controls.Add(Me.Panel80)
        Me.TabPage3.Controls.Add(Me.Panel81)
        Me.TabPage3.Controls.Add(Me.Panel82)
        Me.TabPage3.Controls.Add(Me.Panel85)
        Me.TabPage3.Controls.Add(Me.Panel86)
        Me.TabPage3.Controls.Add(Me.Panel87)
        Me.TabPage3.Controls.Add(Me.Panel88)
        Me.TabPage3.Controls.Add(Me.Panel89)
        Me.TabPage3.Controls.Add(Me.Panel90)
        Me.TabPage3.Controls.Add(Me.Panel206)
        Me.TabPage3.Controls.Add(Me.Panel207)
        Me.TabPage3.Controls.Add(Me.Panel208)
        Me.TabPage3.Controls.Add(Me.Panel209)
        Me.TabPage3.Controls.Add(Me.Panel210)
        Me.TabPage3.Controls.Add(Me.Panel211)
        Me.TabPage3.Controls.Add(Me.Panel212)
        Me.TabPage3.Controls.Add(Me.Panel213)
        Me.TabPage3.Controls.Add(Me.Panel214)
        Me.TabPage3.Controls.Add(Me.Panel216)
        Me.TabPage3.Controls.Add(Me.Panel217)
        Me.TabPage3.Controls.Add(Me.Panel218)
        Me.TabPage3.Controls.Add(Me.Panel219)
        Me.TabPage3.Controls.Add(Me.Panel220)
        Me.TabPage3.Controls.Add(Me.Panel221)
        Me.TabPage3.Controls.Add(Me.Panel222)
        Me.TabPage3.Controls.Add(Me.Panel223)
        Me.TabPage3.Controls.Add(Me.Panel224)
        Me.TabPage3.Controls.Add(Me.Panel225)
        Me.TabPage3.Controls.Add(Me.Panel226)
        Me.TabPage3.Controls.Add(Me.Panel227)
        Me.TabPage3.Controls.Add(Me.Panel228)
        Me.TabPage3.Controls.Add(Me.Panel229)
        Me.TabPage3.Controls.Add(Me.Panel230)
        Me.TabPage3.Controls.Add(Me.Panel232)
        Me.TabPage3.Controls.Add(Me.Panel233)
        Me.TabPage3.Controls.Add(Me.Panel234)
        Me.TabPage3.Controls.Add(Me.Panel235)
        Me.TabPage3.Controls.Add(Me.Panel236)
        Me.TabPage3.Controls.Add(Me.Panel237)
        Me.TabPage3.Controls.Add(Me.Panel238)
        Me.TabPage3.Controls.Add(Me.Panel239)
        Me.TabPage3.Controls.Add(Me.Panel240)
        Me.TabPage3.Controls.Add(Me.Panel241)
        Me.TabPage3.Controls.Add(Me.Panel242)
        Me.TabPage3.Controls.Add(Me.Panel243)
        Me.TabPage3.Controls.Add(Me.Panel244)
        Me.TabPage3.Controls.Add(Me.Panel245)
        Me.TabPage3.Controls.Add(Me.Panel246)
        Me.TabPage3.Controls.Add(Me.Panel248)
        Me.TabPage3.Controls.Add(Me.Panel249)
        Me.TabPage3.Controls.Add(Me.Panel250)
        Me.TabPage3.Controls.Add(Me.Panel251)
        Me.TabPage3.Controls.Add(Me.Panel252)
        Me.TabPage3.Controls.Add(Me.Panel253)
        Me.TabPage3.Controls.Add(Me.Panel254)
        Me.TabPage3.Controls.Add(Me.Panel255)
        Me.TabPage3.Controls.Add(Me.Panel256)
        Me.TabPage3.Controls.Add(Me.Panel257)
        Me.TabPage3.Controls.Add(Me.Panel258)
        Me.TabPage3.Controls.Add(Me.Panel259)
        Me.TabPage3.Controls.Add(Me.Panel260)
        Me.TabPage3.Controls.Add(Me.Panel261)
        Me.TabPage3.Controls.Add(Me.Panel262)
        Me.TabPage3.Controls.Add(Me.Panel263)
        Me.TabPage3.Controls.Add(Me.Panel264)
        Me.TabPage3.Controls.Add(Me.Panel265)
        Me.TabPage3.Controls.Add(Me.Panel266)
        Me.TabPage3.Controls.Add(Me.Panel267)
        Me.TabPage3.Controls.Add(Me.Panel268)
        Me.TabPage3.Controls.Add(Me.Panel269)
        Me.TabPage3.Controls.Add(Me.Panel270)
        Me.TabPage3.Controls.Add(Me.Panel271)
        Me.TabPage3.Controls.Add(Me.Panel272)
        Me.TabPage3.Controls.Add(Me.Panel273)
        Me.TabPage3.Controls.Add(Me.Panel274)
        Me.TabPage3.Controls.Add(Me.Panel275)
        Me.TabPage3.Controls.Add(Me.Panel276)
        Me.TabPage3.Controls.Add(Me.Panel277)
        Me.TabPage3.Controls.Add(Me.Panel278)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(754, 379)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "                         Part III (Continued)                         "
        '
        'Panel296
        '
        Me.Panel296.BackColor = System.Drawing.Color.Transparent
        Me.Panel296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel296.Controls.Add(Me.txtL34_Name)
        Me.Panel296.Controls.Add(Me.Label94)
        Me.Panel296.Location = New System.Drawing.Point(6, 350)
        Me.Panel296.Name = "Panel296"
        Me.Panel296.Size = New System.Drawing.Size(179, 26)
        Me.Panel296.TabIndex = 313
        '
        'txtL34_Name
        '
        Me.txtL34_Name.AcceptsReturn = True
        Me.txtL34_Name.BackColor = System.Drawing.Color.White
        Me.txtL34_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL34_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL34_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL34_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL34_Name.Location = New System.Drawing.Point(18, 5)
        Me.txtL34_Name.MaxLength = 0
        Me.txtL34_Name.Name = "txtL34_Name"
        Me.txtL34_Name.ReadOnly = True
        Me.txtL34_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL34_Name.Size = New System.Drawing.Size(157, 13)
        Me.txtL34_Name.TabIndex = 0
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label94.Location = New System.Drawing.Point(0, 4)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(20, 14)
        Me.Label94.TabIndex = 476
        Me.Label94.Text = "34"
        '
        'Panel312
        '
        Me.Panel312.BackColor = System.Drawing.Color.Transparent
        Me.Panel312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel312.Controls.Add(Me.txtL33_Name)
        Me.Panel312.Controls.Add(Me.Label95)
        Me.Panel312.Location = New System.Drawing.Point(6, 325)
        Me.Panel312.Name = "Panel312"
        Me.Panel312.Size = New System.Drawing.Size(179, 26)
        Me.Panel312.TabIndex = 297
        '
        'txtL33_Name
        '
        Me.txtL33_Name.AcceptsReturn = True
        Me.txtL33_Name.BackColor = System.Drawing.Color.White
        Me.txtL33_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL33_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL33_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL33_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL33_Name.Location = New System.Drawing.Point(18, 5)
        Me.txtL33_Name.MaxLength = 0
        Me.txtL33_Name.Name = "txtL33_Name"
        Me.txtL33_Name.ReadOnly = True
        Me.txtL33_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL33_Name.Size = New System.Drawing.Size(157, 13)
        Me.txtL33_Name.TabIndex = 0
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label95.Location = New System.Drawing.Point(0, 4)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(20, 14)
        Me.Label95.TabIndex = 476
        Me.Label95.Text = "33"
        '
        'Panel328
        '
        Me.Panel328.BackColor = System.Drawing.Color.Transparent
        Me.Panel328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel328.Controls.Add(Me.txtL32_Name)
        Me.Panel328.Controls.Add(Me.Label96)
        Me.Panel328.Location = New System.Drawing.Point(6, 300)
        Me.Panel328.Name = "Panel328"
        Me.Panel328.Size = New System.Drawing.Size(179, 26)
        Me.Panel328.TabIndex = 281
        '
        'txtL32_Name
        '
        Me.txtL32_Name.AcceptsReturn = True
        Me.txtL32_Name.BackColor = System.Drawing.Color.White
        Me.txtL32_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL32_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL32_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL32_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL32_Name.Location = New System.Drawing.Point(18, 5)
        Me.txtL32_Name.MaxLength = 0
        Me.txtL32_Name.Name = "txtL32_Name"
        Me.txtL32_Name.ReadOnly = True
        Me.txtL32_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL32_Name.Size = New System.Drawing.Size(157, 13)
        Me.txtL32_Name.TabIndex = 0
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label96.Location = New System.Drawing.Point(0, 4)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(20, 14)
        Me.Label96.TabIndex = 476
        Me.Label96.Text = "32"
        '
        'Panel344
        '
        Me.Panel344.BackColor = System.Drawing.Color.Transparent
        Me.Panel344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel344.Controls.Add(Me.txtL31_Name)
        Me.Panel344.Controls.Add(Me.Label97)
        Me.Panel344.Location = New System.Drawing.Point(6, 275)
        Me.Panel344.Name = "Panel344"
        Me.Panel344.Size = New System.Drawing.Size(179, 26)
        Me.Panel344.TabIndex = 265
        '
        'txtL31_Name
        '
        Me.txtL31_Name.AcceptsReturn = True
        Me.txtL31_Name.BackColor = System.Drawing.Color.White
        Me.txtL31_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL31_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL31_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL31_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL31_Name.Location = New System.Drawing.Point(18, 5)
        Me.txtL31_Name.MaxLength = 0
        Me.txtL31_Name.Name = "txtL31_Name"
        Me.txtL31_Name.ReadOnly = True
        Me.txtL31_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL31_Name.Size = New System.Drawing.Size(157, 13)
        Me.txtL31_Name.TabIndex = 0
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label97.Location = New System.Drawing.Point(0, 4)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(20, 14)
        Me.Label97.TabIndex = 476
        Me.Label97.Text = "31"
        '
        'Panel360
        '
        Me.Panel360.BackColor = System.Drawing.Color.Transparent
        Me.Panel360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel360.Controls.Add(Me.txtL30_Name)
        Me.Panel360.Controls.Add(Me.Label98)
        Me.Panel360.Location = New System.Drawing.Point(6, 250)
        Me.Panel360.Name = "Panel360"
        Me.Panel360.Size = New System.Drawing.Size(179, 26)
        Me.Panel360.TabIndex = 249
        '
        'txtL30_Name
        '
        Me.txtL30_Name.AcceptsReturn = True
        Me.txtL30_Name.BackColor = System.Drawing.Color.White
        Me.txtL30_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL30_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL30_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL30_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL30_Name.Location = New System.Drawing.Point(18, 5)
        Me.txtL30_Name.MaxLength = 0
        Me.txtL30_Name.Name = "txtL30_Name"
        Me.txtL30_Name.ReadOnly = True
        Me.txtL30_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL30_Name.Size = New System.Drawing.Size(157, 13)
        Me.txtL30_Name.TabIndex = 0
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label98.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label98.Location = New System.Drawing.Point(0, 4)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(20, 14)
        Me.Label98.TabIndex = 476
        Me.Label98.Text = "30"
        '
        'Panel376
        '
        Me.Panel376.BackColor = System.Drawing.Color.Transparent
        Me.Panel376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel376.Controls.Add(Me.txtL29_Name)
        Me.Panel376.Controls.Add(Me.Label99)
        Me.Panel376.Location = New System.Drawing.Point(6, 225)
        Me.Panel376.Name = "Panel376"
        Me.Panel376.Size = New System.Drawing.Size(179, 26)
        Me.Panel376.TabIndex = 233
        '
        'txtL29_Name
        '
        Me.txtL29_Name.AcceptsReturn = True
        Me.txtL29_Name.BackColor = System.Drawing.Color.White
        Me.txtL29_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL29_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL29_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL29_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL29_Name.Location = New System.Drawing.Point(18, 5)
        Me.txtL29_Name.MaxLength = 0
        Me.txtL29_Name.Name = "txtL29_Name"
        Me.txtL29_Name.ReadOnly = True
        Me.txtL29_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL29_Name.Size = New System.Drawing.Size(157, 13)
        Me.txtL29_Name.TabIndex = 0
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label99.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label99.Location = New System.Drawing.Point(0, 4)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(20, 14)
        Me.Label99.TabIndex = 476
        Me.Label99.Text = "29"
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.Transparent
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel67.Controls.Add(Me.txtL28_Name)
        Me.Panel67.Controls.Add(Me.Label66)
        Me.Panel67.Location = New System.Drawing.Point(6, 200)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(179, 26)
        Me.Panel67.TabIndex = 217
        '
        'txtL28_Name
        '
        Me.txtL28_Name.AcceptsReturn = True
        Me.txtL28_Name.BackColor = System.Drawing.Color.White
        Me.txtL28_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL28_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL28_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL28_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL28_Name.Location = New System.Drawing.Point(18, 5)
        Me.txtL28_Name.MaxLength = 0
        Me.txtL28_Name.Name = "txtL28_Name"
        Me.txtL28_Name.ReadOnly = True
        Me.txtL28_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL28_Name.Size = New System.Drawing.Size(157, 13)
        Me.txtL28_Name.TabIndex = 0
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label66.Location = New System.Drawing.Point(0, 4)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(20, 14)
        Me.Label66.TabIndex = 476
        Me.Label66.Text = "28"
        '
        'Panel83
        '
        Me.Panel83.BackColor = System.Drawing.Color.Transparent
        Me.Panel83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel83.Controls.Add(Me.txtL27_Name)
        Me.Panel83.Controls.Add(Me.Label68)
        Me.Panel83.Location = New System.Drawing.Point(6, 175)
        Me.Panel83.Name = "Panel83"
        Me.Panel83.Size = New System.Drawing.Size(179, 26)
        Me.Panel83.TabIndex = 201
        '
        'txtL27_Name
        '
        Me.txtL27_Name.AcceptsReturn = True
        Me.txtL27_Name.BackColor = System.Drawing.Color.White
        Me.txtL27_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL27_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL27_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL27_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL27_Name.Location = New System.Drawing.Point(18, 5)
        Me.txtL27_Name.MaxLength = 0
        Me.txtL27_Name.Name = "txtL27_Name"
        Me.txtL27_Name.ReadOnly = True
        Me.txtL27_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL27_Name.Size = New System.Drawing.Size(157, 13)
        Me.txtL27_Name.TabIndex = 0
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label68.Location = New System.Drawing.Point(0, 4)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(20, 14)
        Me.Label68.TabIndex = 476
        Me.Label68.Text = "27"
        '
        'Panel215
        '
        Me.Panel215.BackColor = System.Drawing.Color.Transparent
        Me.Panel215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel215.Controls.Add(Me.txtL26_Name)
        Me.Panel215.Controls.Add(Me.Label70)
        Me.Panel215.Location = New System.Drawing.Point(6, 150)
        Me.Panel215.Name = "Panel215"
        Me.Panel215.Size = New System.Drawing.Size(179, 26)
        Me.Panel215.TabIndex = 185
        '
        'txtL26_Name
        '
        Me.txtL26_Name.AcceptsReturn = True
        Me.txtL26_Name.BackColor = System.Drawing.Color.White
        Me.txtL26_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL26_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL26_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL26_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL26_Name.Location = New System.Drawing.Point(18, 5)
        Me.txtL26_Name.MaxLength = 0
        Me.txtL26_Name.Name = "txtL26_Name"
        Me.txtL26_Name.ReadOnly = True
        Me.txtL26_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL26_Name.Size = New System.Drawing.Size(157, 13)
        Me.txtL26_Name.TabIndex = 0
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label70.Location = New System.Drawing.Point(0, 4)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(20, 14)
        Me.Label70.TabIndex = 476
        Me.Label70.Text = "26"
        '
        'Panel231
        '
        Me.Panel231.BackColor = System.Drawing.Color.Transparent
        Me.Panel231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel231.Controls.Add(Me.txtL25_Name)
        Me.Panel231.Controls.Add(Me.Label71)
        Me.Panel231.Location = New System.Drawing.Point(6, 125)
        Me.Panel231.Name = "Panel231"
        Me.Panel231.Size = New System.Drawing.Size(179, 26)
        Me.Panel231.TabIndex = 169
        '
        'txtL25_Name
        '
        Me.txtL25_Name.AcceptsReturn = True
        Me.txtL25_Name.BackColor = System.Drawing.Color.White
        Me.txtL25_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL25_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL25_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL25_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL25_Name.Location = New System.Drawing.Point(18, 5)
        Me.txtL25_Name.MaxLength = 0
        Me.txtL25_Name.Name = "txtL25_Name"
        Me.txtL25_Name.ReadOnly = True
        Me.txtL25_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL25_Name.Size = New System.Drawing.Size(157, 13)
        Me.txtL25_Name.TabIndex = 0
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label71.Location = New System.Drawing.Point(0, 4)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(20, 14)
        Me.Label71.TabIndex = 476
        Me.Label71.Text = "25"
        '
        'Panel247
        '
        Me.Panel247.BackColor = System.Drawing.Color.Transparent
        Me.Panel247.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel247.Controls.Add(Me.txtL24_Name)
        Me.Panel247.Controls.Add(Me.Label74)
        Me.Panel247.Location = New System.Drawing.Point(6, 100)
        Me.Panel247.Name = "Panel247"
        Me.Panel247.Size = New System.Drawing.Size(179, 26)
        Me.Panel247.TabIndex = 153
        '
        'txtL24_Name
        '
        Me.txtL24_Name.AcceptsReturn = True
        Me.txtL24_Name.BackColor = System.Drawing.Color.White
        Me.txtL24_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL24_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL24_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL24_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL24_Name.Location = New System.Drawing.Point(18, 5)
        Me.txtL24_Name.MaxLength = 0
        Me.txtL24_Name.Name = "txtL24_Name"
        Me.txtL24_Name.ReadOnly = True
        Me.txtL24_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL24_Name.Size = New System.Drawing.Size(157, 13)
        Me.txtL24_Name.TabIndex = 0
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label74.Location = New System.Drawing.Point(0, 4)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(20, 14)
        Me.Label74.TabIndex = 476
        Me.Label74.Text = "24"
        '
        'Panel280
        '
        Me.Panel280.BackColor = System.Drawing.Color.Transparent
        Me.Panel280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel280.Controls.Add(Me.txtL23_Name)
        Me.Panel280.Controls.Add(Me.Label92)
        Me.Panel280.Location = New System.Drawing.Point(6, 75)
        Me.Panel280.Name = "Panel280"
        Me.Panel280.Size = New System.Drawing.Size(179, 26)
        Me.Panel280.TabIndex = 137
        '
        'txtL23_Name
        '
        Me.txtL23_Name.AcceptsReturn = True
        Me.txtL23_Name.BackColor = System.Drawing.Color.White
        Me.txtL23_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL23_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL23_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL23_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL23_Name.Location = New System.Drawing.Point(18, 5)
        Me.txtL23_Name.MaxLength = 0
        Me.txtL23_Name.Name = "txtL23_Name"
        Me.txtL23_Name.ReadOnly = True
        Me.txtL23_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL23_Name.Size = New System.Drawing.Size(157, 13)
        Me.txtL23_Name.TabIndex = 0
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label92.Location = New System.Drawing.Point(0, 4)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(20, 14)
        Me.Label92.TabIndex = 476
        Me.Label92.Text = "23"
        '
        'Panel279
        '
        Me.Panel279.BackColor = System.Drawing.Color.Transparent
        Me.Panel279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel279.Controls.Add(Me.Label91)
        Me.Panel279.Location = New System.Drawing.Point(6, 17)
        Me.Panel279.Name = "Panel279"
        Me.Panel279.Size = New System.Drawing.Size(179, 58)
        Me.Panel279.TabIndex = 1893
        Me.Panel279.TabStop = True
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label91.Location = New System.Drawing.Point(3, 3)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(171, 28)
        Me.Label91.TabIndex = 400
        Me.Label91.Text = "(a) Name of covered individual(s)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "First name, middle initial, last na" &
    "me"
        '
        'Panel281
        '
        Me.Panel281.BackColor = System.Drawing.Color.Transparent
        Me.Panel281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel281.Controls.Add(Me.chkIs34Nov)
        Me.Panel281.Location = New System.Drawing.Point(677, 350)
        Me.Panel281.Name = "Panel281"
        Me.Panel281.Size = New System.Drawing.Size(33, 26)
        Me.Panel281.TabIndex = 327
        '
        'chkIs34Nov
        '
        Me.chkIs34Nov.AutoSize = True
        Me.chkIs34Nov.Enabled = False
        Me.chkIs34Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs34Nov.Name = "chkIs34Nov"
        Me.chkIs34Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Nov.TabIndex = 483
        Me.chkIs34Nov.TabStop = False
        Me.chkIs34Nov.UseVisualStyleBackColor = True
        '
        'Panel282
        '
        Me.Panel282.BackColor = System.Drawing.Color.Transparent
        Me.Panel282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel282.Controls.Add(Me.chkIs34Oct)
        Me.Panel282.Location = New System.Drawing.Point(646, 350)
        Me.Panel282.Name = "Panel282"
        Me.Panel282.Size = New System.Drawing.Size(33, 26)
        Me.Panel282.TabIndex = 326
        '
        'chkIs34Oct
        '
        Me.chkIs34Oct.AutoSize = True
        Me.chkIs34Oct.Enabled = False
        Me.chkIs34Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs34Oct.Name = "chkIs34Oct"
        Me.chkIs34Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Oct.TabIndex = 483
        Me.chkIs34Oct.TabStop = False
        Me.chkIs34Oct.UseVisualStyleBackColor = True
        '
        'Panel283
        '
        Me.Panel283.BackColor = System.Drawing.Color.Transparent
        Me.Panel283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel283.Controls.Add(Me.chkIs34Sep)
        Me.Panel283.Location = New System.Drawing.Point(615, 350)
        Me.Panel283.Name = "Panel283"
        Me.Panel283.Size = New System.Drawing.Size(33, 26)
        Me.Panel283.TabIndex = 325
        '
        'chkIs34Sep
        '
        Me.chkIs34Sep.AutoSize = True
        Me.chkIs34Sep.Enabled = False
        Me.chkIs34Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs34Sep.Name = "chkIs34Sep"
        Me.chkIs34Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Sep.TabIndex = 483
        Me.chkIs34Sep.TabStop = False
        Me.chkIs34Sep.UseVisualStyleBackColor = True
        '
        'Panel284
        '
        Me.Panel284.BackColor = System.Drawing.Color.Transparent
        Me.Panel284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel284.Controls.Add(Me.chkIs34Aug)
        Me.Panel284.Location = New System.Drawing.Point(584, 350)
        Me.Panel284.Name = "Panel284"
        Me.Panel284.Size = New System.Drawing.Size(33, 26)
        Me.Panel284.TabIndex = 324
        '
        'chkIs34Aug
        '
        Me.chkIs34Aug.AutoSize = True
        Me.chkIs34Aug.Enabled = False
        Me.chkIs34Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs34Aug.Name = "chkIs34Aug"
        Me.chkIs34Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Aug.TabIndex = 483
        Me.chkIs34Aug.TabStop = False
        Me.chkIs34Aug.UseVisualStyleBackColor = True
        '
        'Panel285
        '
        Me.Panel285.BackColor = System.Drawing.Color.Transparent
        Me.Panel285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel285.Controls.Add(Me.chkIs34Dec)
        Me.Panel285.Location = New System.Drawing.Point(708, 350)
        Me.Panel285.Name = "Panel285"
        Me.Panel285.Size = New System.Drawing.Size(33, 26)
        Me.Panel285.TabIndex = 328
        '
        'chkIs34Dec
        '
        Me.chkIs34Dec.AutoSize = True
        Me.chkIs34Dec.Enabled = False
        Me.chkIs34Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs34Dec.Name = "chkIs34Dec"
        Me.chkIs34Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Dec.TabIndex = 483
        Me.chkIs34Dec.TabStop = False
        Me.chkIs34Dec.UseVisualStyleBackColor = True
        '
        'Panel286
        '
        Me.Panel286.BackColor = System.Drawing.Color.Transparent
        Me.Panel286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel286.Controls.Add(Me.chkIs34July)
        Me.Panel286.Location = New System.Drawing.Point(553, 350)
        Me.Panel286.Name = "Panel286"
        Me.Panel286.Size = New System.Drawing.Size(33, 26)
        Me.Panel286.TabIndex = 323
        '
        'chkIs34July
        '
        Me.chkIs34July.AutoSize = True
        Me.chkIs34July.Enabled = False
        Me.chkIs34July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs34July.Name = "chkIs34July"
        Me.chkIs34July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34July.TabIndex = 483
        Me.chkIs34July.TabStop = False
        Me.chkIs34July.UseVisualStyleBackColor = True
        '
        'Panel287
        '
        Me.Panel287.BackColor = System.Drawing.Color.Transparent
        Me.Panel287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel287.Controls.Add(Me.chkIs34May)
        Me.Panel287.Location = New System.Drawing.Point(490, 350)
        Me.Panel287.Name = "Panel287"
        Me.Panel287.Size = New System.Drawing.Size(33, 26)
        Me.Panel287.TabIndex = 321
        '
        'chkIs34May
        '
        Me.chkIs34May.AutoSize = True
        Me.chkIs34May.Enabled = False
        Me.chkIs34May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs34May.Name = "chkIs34May"
        Me.chkIs34May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34May.TabIndex = 483
        Me.chkIs34May.TabStop = False
        Me.chkIs34May.UseVisualStyleBackColor = True
        '
        'Panel288
        '
        Me.Panel288.BackColor = System.Drawing.Color.Transparent
        Me.Panel288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel288.Controls.Add(Me.chkIs34April)
        Me.Panel288.Location = New System.Drawing.Point(459, 350)
        Me.Panel288.Name = "Panel288"
        Me.Panel288.Size = New System.Drawing.Size(33, 26)
        Me.Panel288.TabIndex = 320
        '
        'chkIs34April
        '
        Me.chkIs34April.AutoSize = True
        Me.chkIs34April.Enabled = False
        Me.chkIs34April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs34April.Name = "chkIs34April"
        Me.chkIs34April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34April.TabIndex = 483
        Me.chkIs34April.TabStop = False
        Me.chkIs34April.UseVisualStyleBackColor = True
        '
        'Panel289
        '
        Me.Panel289.BackColor = System.Drawing.Color.Transparent
        Me.Panel289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel289.Controls.Add(Me.chkIs34Mar)
        Me.Panel289.Location = New System.Drawing.Point(428, 350)
        Me.Panel289.Name = "Panel289"
        Me.Panel289.Size = New System.Drawing.Size(33, 26)
        Me.Panel289.TabIndex = 319
        '
        'chkIs34Mar
        '
        Me.chkIs34Mar.AutoSize = True
        Me.chkIs34Mar.Enabled = False
        Me.chkIs34Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs34Mar.Name = "chkIs34Mar"
        Me.chkIs34Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Mar.TabIndex = 483
        Me.chkIs34Mar.TabStop = False
        Me.chkIs34Mar.UseVisualStyleBackColor = True
        '
        'Panel290
        '
        Me.Panel290.BackColor = System.Drawing.Color.Transparent
        Me.Panel290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel290.Controls.Add(Me.chkIs34Feb)
        Me.Panel290.Location = New System.Drawing.Point(397, 350)
        Me.Panel290.Name = "Panel290"
        Me.Panel290.Size = New System.Drawing.Size(33, 26)
        Me.Panel290.TabIndex = 318
        '
        'chkIs34Feb
        '
        Me.chkIs34Feb.AutoSize = True
        Me.chkIs34Feb.Enabled = False
        Me.chkIs34Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs34Feb.Name = "chkIs34Feb"
        Me.chkIs34Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Feb.TabIndex = 483
        Me.chkIs34Feb.TabStop = False
        Me.chkIs34Feb.UseVisualStyleBackColor = True
        '
        'Panel291
        '
        Me.Panel291.BackColor = System.Drawing.Color.Transparent
        Me.Panel291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel291.Controls.Add(Me.chkIs34June)
        Me.Panel291.Location = New System.Drawing.Point(521, 350)
        Me.Panel291.Name = "Panel291"
        Me.Panel291.Size = New System.Drawing.Size(33, 26)
        Me.Panel291.TabIndex = 322
        '
        'chkIs34June
        '
        Me.chkIs34June.AutoSize = True
        Me.chkIs34June.Enabled = False
        Me.chkIs34June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs34June.Name = "chkIs34June"
        Me.chkIs34June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34June.TabIndex = 483
        Me.chkIs34June.TabStop = False
        Me.chkIs34June.UseVisualStyleBackColor = True
        '
        'Panel292
        '
        Me.Panel292.BackColor = System.Drawing.Color.Transparent
        Me.Panel292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel292.Controls.Add(Me.chkIs34Jan)
        Me.Panel292.Location = New System.Drawing.Point(365, 350)
        Me.Panel292.Name = "Panel292"
        Me.Panel292.Size = New System.Drawing.Size(33, 26)
        Me.Panel292.TabIndex = 317
        '
        'chkIs34Jan
        '
        Me.chkIs34Jan.AutoSize = True
        Me.chkIs34Jan.Enabled = False
        Me.chkIs34Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs34Jan.Name = "chkIs34Jan"
        Me.chkIs34Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Jan.TabIndex = 483
        Me.chkIs34Jan.TabStop = False
        Me.chkIs34Jan.UseVisualStyleBackColor = True
        '
        'Panel293
        '
        Me.Panel293.BackColor = System.Drawing.Color.Transparent
        Me.Panel293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel293.Controls.Add(Me.chkIs34AllMonths)
        Me.Panel293.Location = New System.Drawing.Point(322, 350)
        Me.Panel293.Name = "Panel293"
        Me.Panel293.Size = New System.Drawing.Size(45, 26)
        Me.Panel293.TabIndex = 316
        '
        'chkIs34AllMonths
        '
        Me.chkIs34AllMonths.AutoSize = True
        Me.chkIs34AllMonths.Enabled = False
        Me.chkIs34AllMonths.Location = New System.Drawing.Point(15, 5)
        Me.chkIs34AllMonths.Name = "chkIs34AllMonths"
        Me.chkIs34AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34AllMonths.TabIndex = 3
        Me.chkIs34AllMonths.UseVisualStyleBackColor = True
        '
        'Panel294
        '
        Me.Panel294.BackColor = System.Drawing.Color.Transparent
        Me.Panel294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel294.Controls.Add(Me.DtpL34_Dob)
        Me.Panel294.Location = New System.Drawing.Point(253, 350)
        Me.Panel294.Name = "Panel294"
        Me.Panel294.Size = New System.Drawing.Size(71, 26)
        Me.Panel294.TabIndex = 315
        '
        'DtpL34_Dob
        '
        Me.DtpL34_Dob.AcceptsReturn = True
        Me.DtpL34_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL34_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL34_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL34_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL34_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL34_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL34_Dob.MaxLength = 10
        Me.DtpL34_Dob.Name = "DtpL34_Dob"
        Me.DtpL34_Dob.ReadOnly = True
        Me.DtpL34_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL34_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL34_Dob.TabIndex = 2
        Me.DtpL34_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel295
        '
        Me.Panel295.BackColor = System.Drawing.Color.Transparent
        Me.Panel295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel295.Controls.Add(Me.txtL34_TIN)
        Me.Panel295.Location = New System.Drawing.Point(183, 350)
        Me.Panel295.Name = "Panel295"
        Me.Panel295.Size = New System.Drawing.Size(72, 26)
        Me.Panel295.TabIndex = 314
        '
        'txtL34_TIN
        '
        Me.txtL34_TIN.AcceptsReturn = True
        Me.txtL34_TIN.BackColor = System.Drawing.Color.White
        Me.txtL34_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL34_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL34_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL34_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL34_TIN.Location = New System.Drawing.Point(2, 5)
        Me.txtL34_TIN.MaxLength = 11
        Me.txtL34_TIN.Name = "txtL34_TIN"
        Me.txtL34_TIN.ReadOnly = True
        Me.txtL34_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL34_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL34_TIN.TabIndex = 1
        Me.txtL34_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel297
        '
        Me.Panel297.BackColor = System.Drawing.Color.Transparent
        Me.Panel297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel297.Controls.Add(Me.chkIs33Nov)
        Me.Panel297.Location = New System.Drawing.Point(677, 325)
        Me.Panel297.Name = "Panel297"
        Me.Panel297.Size = New System.Drawing.Size(33, 26)
        Me.Panel297.TabIndex = 311
        '
        'chkIs33Nov
        '
        Me.chkIs33Nov.AutoSize = True
        Me.chkIs33Nov.Enabled = False
        Me.chkIs33Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs33Nov.Name = "chkIs33Nov"
        Me.chkIs33Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Nov.TabIndex = 483
        Me.chkIs33Nov.TabStop = False
        Me.chkIs33Nov.UseVisualStyleBackColor = True
        '
        'Panel298
        '
        Me.Panel298.BackColor = System.Drawing.Color.Transparent
        Me.Panel298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel298.Controls.Add(Me.chkIs33Oct)
        Me.Panel298.Location = New System.Drawing.Point(646, 325)
        Me.Panel298.Name = "Panel298"
        Me.Panel298.Size = New System.Drawing.Size(33, 26)
        Me.Panel298.TabIndex = 310
        '
        'chkIs33Oct
        '
        Me.chkIs33Oct.AutoSize = True
        Me.chkIs33Oct.Enabled = False
        Me.chkIs33Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs33Oct.Name = "chkIs33Oct"
        Me.chkIs33Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Oct.TabIndex = 483
        Me.chkIs33Oct.TabStop = False
        Me.chkIs33Oct.UseVisualStyleBackColor = True
        '
        'Panel299
        '
        Me.Panel299.BackColor = System.Drawing.Color.Transparent
        Me.Panel299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel299.Controls.Add(Me.chkIs33Sep)
        Me.Panel299.Location = New System.Drawing.Point(615, 325)
        Me.Panel299.Name = "Panel299"
        Me.Panel299.Size = New System.Drawing.Size(33, 26)
        Me.Panel299.TabIndex = 309
        '
        'chkIs33Sep
        '
        Me.chkIs33Sep.AutoSize = True
        Me.chkIs33Sep.Enabled = False
        Me.chkIs33Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs33Sep.Name = "chkIs33Sep"
        Me.chkIs33Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Sep.TabIndex = 483
        Me.chkIs33Sep.TabStop = False
        Me.chkIs33Sep.UseVisualStyleBackColor = True
        '
        'Panel300
        '
        Me.Panel300.BackColor = System.Drawing.Color.Transparent
        Me.Panel300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel300.Controls.Add(Me.chkIs33Aug)
        Me.Panel300.Location = New System.Drawing.Point(584, 325)
        Me.Panel300.Name = "Panel300"
        Me.Panel300.Size = New System.Drawing.Size(33, 26)
        Me.Panel300.TabIndex = 308
        '
        'chkIs33Aug
        '
        Me.chkIs33Aug.AutoSize = True
        Me.chkIs33Aug.Enabled = False
        Me.chkIs33Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs33Aug.Name = "chkIs33Aug"
        Me.chkIs33Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Aug.TabIndex = 483
        Me.chkIs33Aug.TabStop = False
        Me.chkIs33Aug.UseVisualStyleBackColor = True
        '
        'Panel301
        '
        Me.Panel301.BackColor = System.Drawing.Color.Transparent
        Me.Panel301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel301.Controls.Add(Me.chkIs33Dec)
        Me.Panel301.Location = New System.Drawing.Point(708, 325)
        Me.Panel301.Name = "Panel301"
        Me.Panel301.Size = New System.Drawing.Size(33, 26)
        Me.Panel301.TabIndex = 312
        '
        'chkIs33Dec
        '
        Me.chkIs33Dec.AutoSize = True
        Me.chkIs33Dec.Enabled = False
        Me.chkIs33Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs33Dec.Name = "chkIs33Dec"
        Me.chkIs33Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Dec.TabIndex = 483
        Me.chkIs33Dec.TabStop = False
        Me.chkIs33Dec.UseVisualStyleBackColor = True
        '
        'Panel302
        '
        Me.Panel302.BackColor = System.Drawing.Color.Transparent
        Me.Panel302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel302.Controls.Add(Me.chkIs33July)
        Me.Panel302.Location = New System.Drawing.Point(553, 325)
        Me.Panel302.Name = "Panel302"
        Me.Panel302.Size = New System.Drawing.Size(33, 26)
        Me.Panel302.TabIndex = 307
        '
        'chkIs33July
        '
        Me.chkIs33July.AutoSize = True
        Me.chkIs33July.Enabled = False
        Me.chkIs33July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs33July.Name = "chkIs33July"
        Me.chkIs33July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33July.TabIndex = 483
        Me.chkIs33July.TabStop = False
        Me.chkIs33July.UseVisualStyleBackColor = True
        '
        'Panel303
        '
        Me.Panel303.BackColor = System.Drawing.Color.Transparent
        Me.Panel303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel303.Controls.Add(Me.chkIs33May)
        Me.Panel303.Location = New System.Drawing.Point(490, 325)
        Me.Panel303.Name = "Panel303"
        Me.Panel303.Size = New System.Drawing.Size(33, 26)
        Me.Panel303.TabIndex = 305
        '
        'chkIs33May
        '
        Me.chkIs33May.AutoSize = True
        Me.chkIs33May.Enabled = False
        Me.chkIs33May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs33May.Name = "chkIs33May"
        Me.chkIs33May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33May.TabIndex = 483
        Me.chkIs33May.TabStop = False
        Me.chkIs33May.UseVisualStyleBackColor = True
        '
        'Panel304
        '
        Me.Panel304.BackColor = System.Drawing.Color.Transparent
        Me.Panel304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel304.Controls.Add(Me.chkIs33April)
        Me.Panel304.Location = New System.Drawing.Point(459, 325)
        Me.Panel304.Name = "Panel304"
        Me.Panel304.Size = New System.Drawing.Size(33, 26)
        Me.Panel304.TabIndex = 304
        '
        'chkIs33April
        '
        Me.chkIs33April.AutoSize = True
        Me.chkIs33April.Enabled = False
    End Sub

End Class
