Partial Class IrsForm1095Cuc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Panel165.BackColor = System.Drawing.Color.Transparent
        Me.Panel165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel165.Controls.Add(Me.chkIs20April)
        Me.Panel165.Location = New System.Drawing.Point(458, 222)
        Me.Panel165.Name = "Panel165"
        Me.Panel165.Size = New System.Drawing.Size(33, 32)
        Me.Panel165.TabIndex = 96
        '
        'chkIs20April
        '
        Me.chkIs20April.AutoSize = True
        Me.chkIs20April.Enabled = False
        Me.chkIs20April.Location = New System.Drawing.Point(9, 9)
        Me.chkIs20April.Name = "chkIs20April"
        Me.chkIs20April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs20April.TabIndex = 483
        Me.chkIs20April.TabStop = False
        Me.chkIs20April.UseVisualStyleBackColor = True
        '
        'Panel166
        '
        Me.Panel166.BackColor = System.Drawing.Color.Transparent
        Me.Panel166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel166.Controls.Add(Me.chkIs20Mar)
        Me.Panel166.Location = New System.Drawing.Point(427, 222)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(33, 32)
        Me.Panel166.TabIndex = 95
        '
        'chkIs20Mar
        '
        Me.chkIs20Mar.AutoSize = True
        Me.chkIs20Mar.Enabled = False
        Me.chkIs20Mar.Location = New System.Drawing.Point(9, 9)
        Me.chkIs20Mar.Name = "chkIs20Mar"
        Me.chkIs20Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs20Mar.TabIndex = 483
        Me.chkIs20Mar.TabStop = False
        Me.chkIs20Mar.UseVisualStyleBackColor = True
        '
        'Panel167
        '
        Me.Panel167.BackColor = System.Drawing.Color.Transparent
        Me.Panel167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel167.Controls.Add(Me.chkIs20Feb)
        Me.Panel167.Location = New System.Drawing.Point(396, 222)
        Me.Panel167.Name = "Panel167"
        Me.Panel167.Size = New System.Drawing.Size(33, 32)
        Me.Panel167.TabIndex = 94
        '
        'chkIs20Feb
        '
        Me.chkIs20Feb.AutoSize = True
        Me.chkIs20Feb.Enabled = False
        Me.chkIs20Feb.Location = New System.Drawing.Point(9, 9)
        Me.chkIs20Feb.Name = "chkIs20Feb"
        Me.chkIs20Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs20Feb.TabIndex = 483
        Me.chkIs20Feb.TabStop = False
        Me.chkIs20Feb.UseVisualStyleBackColor = True
        '
        'Panel168
        '
        Me.Panel168.BackColor = System.Drawing.Color.Transparent
        Me.Panel168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel168.Controls.Add(Me.chkIs20June)
        Me.Panel168.Location = New System.Drawing.Point(520, 222)
        Me.Panel168.Name = "Panel168"
        Me.Panel168.Size = New System.Drawing.Size(33, 32)
        Me.Panel168.TabIndex = 98
        '
        'chkIs20June
        '
        Me.chkIs20June.AutoSize = True
        Me.chkIs20June.Enabled = False
        Me.chkIs20June.Location = New System.Drawing.Point(9, 9)
        Me.chkIs20June.Name = "chkIs20June"
        Me.chkIs20June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs20June.TabIndex = 483
        Me.chkIs20June.TabStop = False
        Me.chkIs20June.UseVisualStyleBackColor = True
        '
        'Panel169
        '
        Me.Panel169.BackColor = System.Drawing.Color.Transparent
        Me.Panel169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel169.Controls.Add(Me.chkIs20Jan)
        Me.Panel169.Location = New System.Drawing.Point(365, 222)
        Me.Panel169.Name = "Panel169"
        Me.Panel169.Size = New System.Drawing.Size(33, 32)
        Me.Panel169.TabIndex = 93
        '
        'chkIs20Jan
        '
        Me.chkIs20Jan.AutoSize = True
        Me.chkIs20Jan.Enabled = False
        Me.chkIs20Jan.Location = New System.Drawing.Point(9, 9)
        Me.chkIs20Jan.Name = "chkIs20Jan"
        Me.chkIs20Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs20Jan.TabIndex = 483
        Me.chkIs20Jan.TabStop = False
        Me.chkIs20Jan.UseVisualStyleBackColor = True
        '
        'Panel170
        '
        Me.Panel170.BackColor = System.Drawing.Color.Transparent
        Me.Panel170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel170.Controls.Add(Me.chkIs20AllMonths)
        Me.Panel170.Location = New System.Drawing.Point(322, 222)
        Me.Panel170.Name = "Panel170"
        Me.Panel170.Size = New System.Drawing.Size(45, 32)
        Me.Panel170.TabIndex = 92
        '
        'chkIs20AllMonths
        '
        Me.chkIs20AllMonths.AutoSize = True
        Me.chkIs20AllMonths.Enabled = False
        Me.chkIs20AllMonths.Location = New System.Drawing.Point(16, 9)
        Me.chkIs20AllMonths.Name = "chkIs20AllMonths"
        Me.chkIs20AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs20AllMonths.TabIndex = 3
        Me.chkIs20AllMonths.UseVisualStyleBackColor = True
        '
        'Panel171
        '
        Me.Panel171.BackColor = System.Drawing.Color.Transparent
        Me.Panel171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel171.Controls.Add(Me.DtpL20_Dob)
        Me.Panel171.Location = New System.Drawing.Point(253, 222)
        Me.Panel171.Name = "Panel171"
        Me.Panel171.Size = New System.Drawing.Size(71, 32)
        Me.Panel171.TabIndex = 91
        '
        'DtpL20_Dob
        '
        Me.DtpL20_Dob.AcceptsReturn = True
        Me.DtpL20_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL20_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL20_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL20_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL20_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL20_Dob.Location = New System.Drawing.Point(2, 14)
        Me.DtpL20_Dob.MaxLength = 10
        Me.DtpL20_Dob.Name = "DtpL20_Dob"
        Me.DtpL20_Dob.ReadOnly = True
        Me.DtpL20_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL20_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL20_Dob.TabIndex = 2
        Me.DtpL20_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel172
        '
        Me.Panel172.BackColor = System.Drawing.Color.Transparent
        Me.Panel172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel172.Controls.Add(Me.txtL20_TIN)
        Me.Panel172.Location = New System.Drawing.Point(183, 222)
        Me.Panel172.Name = "Panel172"
        Me.Panel172.Size = New System.Drawing.Size(72, 32)
        Me.Panel172.TabIndex = 90
        '
        'txtL20_TIN
        '
        Me.txtL20_TIN.AcceptsReturn = True
        Me.txtL20_TIN.BackColor = System.Drawing.Color.White
        Me.txtL20_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL20_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL20_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL20_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL20_TIN.Location = New System.Drawing.Point(2, 14)
        Me.txtL20_TIN.MaxLength = 11
        Me.txtL20_TIN.Name = "txtL20_TIN"
        Me.txtL20_TIN.ReadOnly = True
        Me.txtL20_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL20_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL20_TIN.TabIndex = 1
        Me.txtL20_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.Transparent
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Controls.Add(Me.chkIs19Nov)
        Me.Panel47.Location = New System.Drawing.Point(675, 191)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(33, 32)
        Me.Panel47.TabIndex = 87
        '
        'chkIs19Nov
        '
        Me.chkIs19Nov.AutoSize = True
        Me.chkIs19Nov.Enabled = False
        Me.chkIs19Nov.Location = New System.Drawing.Point(9, 9)
        Me.chkIs19Nov.Name = "chkIs19Nov"
        Me.chkIs19Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19Nov.TabIndex = 483
        Me.chkIs19Nov.TabStop = False
        Me.chkIs19Nov.UseVisualStyleBackColor = True
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Transparent
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Controls.Add(Me.chkIs19Oct)
        Me.Panel48.Location = New System.Drawing.Point(644, 191)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(33, 32)
        Me.Panel48.TabIndex = 86
        '
        'chkIs19Oct
        '
        Me.chkIs19Oct.AutoSize = True
        Me.chkIs19Oct.Enabled = False
        Me.chkIs19Oct.Location = New System.Drawing.Point(9, 9)
        Me.chkIs19Oct.Name = "chkIs19Oct"
        Me.chkIs19Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19Oct.TabIndex = 483
        Me.chkIs19Oct.TabStop = False
        Me.chkIs19Oct.UseVisualStyleBackColor = True
        '
        'Panel144
        '
        Me.Panel144.BackColor = System.Drawing.Color.Transparent
        Me.Panel144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel144.Controls.Add(Me.chkIs19Sep)
        Me.Panel144.Location = New System.Drawing.Point(613, 191)
        Me.Panel144.Name = "Panel144"
        Me.Panel144.Size = New System.Drawing.Size(33, 32)
        Me.Panel144.TabIndex = 85
        '
        'chkIs19Sep
        '
        Me.chkIs19Sep.AutoSize = True
        Me.chkIs19Sep.Enabled = False
        Me.chkIs19Sep.Location = New System.Drawing.Point(9, 9)
        Me.chkIs19Sep.Name = "chkIs19Sep"
        Me.chkIs19Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19Sep.TabIndex = 483
        Me.chkIs19Sep.TabStop = False
        Me.chkIs19Sep.UseVisualStyleBackColor = True
        '
        'Panel145
        '
        Me.Panel145.BackColor = System.Drawing.Color.Transparent
        Me.Panel145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel145.Controls.Add(Me.chkIs19Aug)
        Me.Panel145.Location = New System.Drawing.Point(582, 191)
        Me.Panel145.Name = "Panel145"
        Me.Panel145.Size = New System.Drawing.Size(33, 32)
        Me.Panel145.TabIndex = 84
        '
        'chkIs19Aug
        '
        Me.chkIs19Aug.AutoSize = True
        Me.chkIs19Aug.Enabled = False
        Me.chkIs19Aug.Location = New System.Drawing.Point(9, 9)
        Me.chkIs19Aug.Name = "chkIs19Aug"
        Me.chkIs19Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19Aug.TabIndex = 483
        Me.chkIs19Aug.TabStop = False
        Me.chkIs19Aug.UseVisualStyleBackColor = True
        '
        'Panel146
        '
        Me.Panel146.BackColor = System.Drawing.Color.Transparent
        Me.Panel146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel146.Controls.Add(Me.chkIs19Dec)
        Me.Panel146.Location = New System.Drawing.Point(706, 191)
        Me.Panel146.Name = "Panel146"
        Me.Panel146.Size = New System.Drawing.Size(33, 32)
        Me.Panel146.TabIndex = 88
        '
        'chkIs19Dec
        '
        Me.chkIs19Dec.AutoSize = True
        Me.chkIs19Dec.Enabled = False
        Me.chkIs19Dec.Location = New System.Drawing.Point(9, 9)
        Me.chkIs19Dec.Name = "chkIs19Dec"
        Me.chkIs19Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19Dec.TabIndex = 483
        Me.chkIs19Dec.TabStop = False
        Me.chkIs19Dec.UseVisualStyleBackColor = True
        '
        'Panel147
        '
        Me.Panel147.BackColor = System.Drawing.Color.Transparent
        Me.Panel147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel147.Controls.Add(Me.chkIs19July)
        Me.Panel147.Location = New System.Drawing.Point(551, 191)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(33, 32)
        Me.Panel147.TabIndex = 83
        '
        'chkIs19July
        '
        Me.chkIs19July.AutoSize = True
        Me.chkIs19July.Enabled = False
        Me.chkIs19July.Location = New System.Drawing.Point(9, 9)
        Me.chkIs19July.Name = "chkIs19July"
        Me.chkIs19July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19July.TabIndex = 483
        Me.chkIs19July.TabStop = False
        Me.chkIs19July.UseVisualStyleBackColor = True
        '
        'Panel148
        '
        Me.Panel148.BackColor = System.Drawing.Color.Transparent
        Me.Panel148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel148.Controls.Add(Me.chkIs19May)
        Me.Panel148.Location = New System.Drawing.Point(489, 191)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(33, 32)
        Me.Panel148.TabIndex = 81
        '
        'chkIs19May
        '
        Me.chkIs19May.AutoSize = True
        Me.chkIs19May.Enabled = False
        Me.chkIs19May.Location = New System.Drawing.Point(9, 9)
        Me.chkIs19May.Name = "chkIs19May"
        Me.chkIs19May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19May.TabIndex = 483
        Me.chkIs19May.TabStop = False
        Me.chkIs19May.UseVisualStyleBackColor = True
        '
        'Panel149
        '
        Me.Panel149.BackColor = System.Drawing.Color.Transparent
        Me.Panel149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel149.Controls.Add(Me.chkIs19April)
        Me.Panel149.Location = New System.Drawing.Point(458, 191)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(33, 32)
        Me.Panel149.TabIndex = 80
        '
        'chkIs19April
        '
        Me.chkIs19April.AutoSize = True
        Me.chkIs19April.Enabled = False
        Me.chkIs19April.Location = New System.Drawing.Point(9, 9)
        Me.chkIs19April.Name = "chkIs19April"
        Me.chkIs19April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19April.TabIndex = 483
        Me.chkIs19April.TabStop = False
        Me.chkIs19April.UseVisualStyleBackColor = True
        '
        'Panel150
        '
        Me.Panel150.BackColor = System.Drawing.Color.Transparent
        Me.Panel150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel150.Controls.Add(Me.chkIs19Mar)
        Me.Panel150.Location = New System.Drawing.Point(427, 191)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(33, 32)
        Me.Panel150.TabIndex = 79
        '
        'chkIs19Mar
        '
        Me.chkIs19Mar.AutoSize = True
        Me.chkIs19Mar.Enabled = False
        Me.chkIs19Mar.Location = New System.Drawing.Point(9, 9)
        Me.chkIs19Mar.Name = "chkIs19Mar"
        Me.chkIs19Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19Mar.TabIndex = 483
        Me.chkIs19Mar.TabStop = False
        Me.chkIs19Mar.UseVisualStyleBackColor = True
        '
        'Panel151
        '
        Me.Panel151.BackColor = System.Drawing.Color.Transparent
        Me.Panel151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel151.Controls.Add(Me.chkIs19Feb)
        Me.Panel151.Location = New System.Drawing.Point(396, 191)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(33, 32)
        Me.Panel151.TabIndex = 78
        '
        'chkIs19Feb
        '
        Me.chkIs19Feb.AutoSize = True
        Me.chkIs19Feb.Enabled = False
        Me.chkIs19Feb.Location = New System.Drawing.Point(9, 9)
        Me.chkIs19Feb.Name = "chkIs19Feb"
        Me.chkIs19Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19Feb.TabIndex = 483
        Me.chkIs19Feb.TabStop = False
        Me.chkIs19Feb.UseVisualStyleBackColor = True
        '
        'Panel152
        '
        Me.Panel152.BackColor = System.Drawing.Color.Transparent
        Me.Panel152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel152.Controls.Add(Me.chkIs19June)
        Me.Panel152.Location = New System.Drawing.Point(520, 191)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(33, 32)
        Me.Panel152.TabIndex = 82
        '
        'chkIs19June
        '
        Me.chkIs19June.AutoSize = True
        Me.chkIs19June.Enabled = False
        Me.chkIs19June.Location = New System.Drawing.Point(9, 9)
        Me.chkIs19June.Name = "chkIs19June"
        Me.chkIs19June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19June.TabIndex = 483
        Me.chkIs19June.TabStop = False
        Me.chkIs19June.UseVisualStyleBackColor = True
        '
        'Panel153
        '
        Me.Panel153.BackColor = System.Drawing.Color.Transparent
        Me.Panel153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel153.Controls.Add(Me.chkIs19Jan)
        Me.Panel153.Location = New System.Drawing.Point(365, 191)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(33, 32)
        Me.Panel153.TabIndex = 77
        '
        'chkIs19Jan
        '
        Me.chkIs19Jan.AutoSize = True
        Me.chkIs19Jan.Enabled = False
        Me.chkIs19Jan.Location = New System.Drawing.Point(9, 9)
        Me.chkIs19Jan.Name = "chkIs19Jan"
        Me.chkIs19Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19Jan.TabIndex = 483
        Me.chkIs19Jan.TabStop = False
        Me.chkIs19Jan.UseVisualStyleBackColor = True
        '
        'Panel154
        '
        Me.Panel154.BackColor = System.Drawing.Color.Transparent
        Me.Panel154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel154.Controls.Add(Me.chkIs19AllMonths)
        Me.Panel154.Location = New System.Drawing.Point(322, 191)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(45, 32)
        Me.Panel154.TabIndex = 76
        '
        'chkIs19AllMonths
        '
        Me.chkIs19AllMonths.AutoSize = True
        Me.chkIs19AllMonths.Enabled = False
        Me.chkIs19AllMonths.Location = New System.Drawing.Point(16, 9)
        Me.chkIs19AllMonths.Name = "chkIs19AllMonths"
        Me.chkIs19AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19AllMonths.TabIndex = 3
        Me.chkIs19AllMonths.UseVisualStyleBackColor = True
        '
        'Panel155
        '
        Me.Panel155.BackColor = System.Drawing.Color.Transparent
        Me.Panel155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel155.Controls.Add(Me.DtpL19_Dob)
        Me.Panel155.Location = New System.Drawing.Point(253, 191)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(71, 32)
        Me.Panel155.TabIndex = 75
        '
        'DtpL19_Dob
        '
        Me.DtpL19_Dob.AcceptsReturn = True
        Me.DtpL19_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL19_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL19_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL19_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL19_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL19_Dob.Location = New System.Drawing.Point(2, 14)
        Me.DtpL19_Dob.MaxLength = 10
        Me.DtpL19_Dob.Name = "DtpL19_Dob"
        Me.DtpL19_Dob.ReadOnly = True
        Me.DtpL19_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL19_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL19_Dob.TabIndex = 2
        Me.DtpL19_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel156
        '
        Me.Panel156.BackColor = System.Drawing.Color.Transparent
        Me.Panel156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel156.Controls.Add(Me.txtL19_TIN)
        Me.Panel156.Location = New System.Drawing.Point(183, 191)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(72, 32)
        Me.Panel156.TabIndex = 74
        '
        'txtL19_TIN
        '
        Me.txtL19_TIN.AcceptsReturn = True
        Me.txtL19_TIN.BackColor = System.Drawing.Color.White
        Me.txtL19_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL19_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL19_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL19_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL19_TIN.Location = New System.Drawing.Point(2, 14)
        Me.txtL19_TIN.MaxLength = 11
        Me.txtL19_TIN.Name = "txtL19_TIN"
        Me.txtL19_TIN.ReadOnly = True
        Me.txtL19_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL19_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL19_TIN.TabIndex = 1
        Me.txtL19_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.chkIs18Nov)
        Me.Panel26.Location = New System.Drawing.Point(675, 160)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(33, 32)
        Me.Panel26.TabIndex = 71
        '
        'chkIs18Nov
        '
        Me.chkIs18Nov.AutoSize = True
        Me.chkIs18Nov.Enabled = False
        Me.chkIs18Nov.Location = New System.Drawing.Point(9, 9)
        Me.chkIs18Nov.Name = "chkIs18Nov"
        Me.chkIs18Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Nov.TabIndex = 483
        Me.chkIs18Nov.TabStop = False
        Me.chkIs18Nov.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Transparent
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.chkIs18Oct)
        Me.Panel28.Location = New System.Drawing.Point(644, 160)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(33, 32)
        Me.Panel28.TabIndex = 70
        '
        'chkIs18Oct
        '
        Me.chkIs18Oct.AutoSize = True
        Me.chkIs18Oct.Enabled = False
        Me.chkIs18Oct.Location = New System.Drawing.Point(9, 9)
        Me.chkIs18Oct.Name = "chkIs18Oct"
        Me.chkIs18Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Oct.TabIndex = 483
        Me.chkIs18Oct.TabStop = False
        Me.chkIs18Oct.UseVisualStyleBackColor = True
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.chkIs18Sep)
        Me.Panel29.Location = New System.Drawing.Point(613, 160)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(33, 32)
        Me.Panel29.TabIndex = 69
        '
        'chkIs18Sep
        '
        Me.chkIs18Sep.AutoSize = True
        Me.chkIs18Sep.Enabled = False
        Me.chkIs18Sep.Location = New System.Drawing.Point(9, 9)
        Me.chkIs18Sep.Name = "chkIs18Sep"
        Me.chkIs18Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Sep.TabIndex = 483
        Me.chkIs18Sep.TabStop = False
        Me.chkIs18Sep.UseVisualStyleBackColor = True
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.chkIs18Aug)
        Me.Panel32.Location = New System.Drawing.Point(582, 160)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(33, 32)
        Me.Panel32.TabIndex = 68
        '
        'chkIs18Aug
        '
        Me.chkIs18Aug.AutoSize = True
        Me.chkIs18Aug.Enabled = False
        Me.chkIs18Aug.Location = New System.Drawing.Point(9, 9)
        Me.chkIs18Aug.Name = "chkIs18Aug"
        Me.chkIs18Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Aug.TabIndex = 483
        Me.chkIs18Aug.TabStop = False
        Me.chkIs18Aug.UseVisualStyleBackColor = True
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Transparent
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.chkIs18Dec)
        Me.Panel33.Location = New System.Drawing.Point(706, 160)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(33, 32)
        Me.Panel33.TabIndex = 72
        '
        'chkIs18Dec
        '
        Me.chkIs18Dec.AutoSize = True
        Me.chkIs18Dec.Enabled = False
        Me.chkIs18Dec.Location = New System.Drawing.Point(9, 9)
        Me.chkIs18Dec.Name = "chkIs18Dec"
        Me.chkIs18Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Dec.TabIndex = 483
        Me.chkIs18Dec.TabStop = False
        Me.chkIs18Dec.UseVisualStyleBackColor = True
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Transparent
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.chkIs18July)
        Me.Panel34.Location = New System.Drawing.Point(551, 160)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(33, 32)
        Me.Panel34.TabIndex = 67
        '
        'chkIs18July
        '
        Me.chkIs18July.AutoSize = True
        Me.chkIs18July.Enabled = False
        Me.chkIs18July.Location = New System.Drawing.Point(9, 9)
        Me.chkIs18July.Name = "chkIs18July"
        Me.chkIs18July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18July.TabIndex = 483
        Me.chkIs18July.TabStop = False
        Me.chkIs18July.UseVisualStyleBackColor = True
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Transparent
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.chkIs18May)
        Me.Panel35.Location = New System.Drawing.Point(489, 160)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(33, 32)
        Me.Panel35.TabIndex = 65
        '
        'chkIs18May
        '
        Me.chkIs18May.AutoSize = True
        Me.chkIs18May.Enabled = False
        Me.chkIs18May.Location = New System.Drawing.Point(9, 9)
        Me.chkIs18May.Name = "chkIs18May"
        Me.chkIs18May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18May.TabIndex = 483
        Me.chkIs18May.TabStop = False
        Me.chkIs18May.UseVisualStyleBackColor = True
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Transparent
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.chkIs18April)
        Me.Panel36.Location = New System.Drawing.Point(458, 160)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(33, 32)
        Me.Panel36.TabIndex = 64
        '
        'chkIs18April
        '
        Me.chkIs18April.AutoSize = True
        Me.chkIs18April.Enabled = False
        Me.chkIs18April.Location = New System.Drawing.Point(9, 9)
        Me.chkIs18April.Name = "chkIs18April"
        Me.chkIs18April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18April.TabIndex = 483
        Me.chkIs18April.TabStop = False
        Me.chkIs18April.UseVisualStyleBackColor = True
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Transparent
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.chkIs18Mar)
        Me.Panel39.Location = New System.Drawing.Point(427, 160)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(33, 32)
        Me.Panel39.TabIndex = 63
        '
        'chkIs18Mar
        '
        Me.chkIs18Mar.AutoSize = True
        Me.chkIs18Mar.Enabled = False
        Me.chkIs18Mar.Location = New System.Drawing.Point(9, 9)
        Me.chkIs18Mar.Name = "chkIs18Mar"
        Me.chkIs18Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Mar.TabIndex = 483
        Me.chkIs18Mar.TabStop = False
        Me.chkIs18Mar.UseVisualStyleBackColor = True
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Transparent
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.chkIs18Feb)
        Me.Panel40.Location = New System.Drawing.Point(396, 160)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(33, 32)
        Me.Panel40.TabIndex = 62
        '
        'chkIs18Feb
        '
        Me.chkIs18Feb.AutoSize = True
        Me.chkIs18Feb.Enabled = False
        Me.chkIs18Feb.Location = New System.Drawing.Point(9, 9)
        Me.chkIs18Feb.Name = "chkIs18Feb"
        Me.chkIs18Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Feb.TabIndex = 483
        Me.chkIs18Feb.TabStop = False
        Me.chkIs18Feb.UseVisualStyleBackColor = True
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.Transparent
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.chkIs18June)
        Me.Panel41.Location = New System.Drawing.Point(520, 160)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(33, 32)
        Me.Panel41.TabIndex = 66
        '
        'chkIs18June
        '
        Me.chkIs18June.AutoSize = True
        Me.chkIs18June.Enabled = False
        Me.chkIs18June.Location = New System.Drawing.Point(9, 9)
        Me.chkIs18June.Name = "chkIs18June"
        Me.chkIs18June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18June.TabIndex = 483
        Me.chkIs18June.TabStop = False
        Me.chkIs18June.UseVisualStyleBackColor = True
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Transparent
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.chkIs18Jan)
        Me.Panel42.Location = New System.Drawing.Point(365, 160)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(33, 32)
        Me.Panel42.TabIndex = 61
        '
        'chkIs18Jan
        '
        Me.chkIs18Jan.AutoSize = True
        Me.chkIs18Jan.Enabled = False
        Me.chkIs18Jan.Location = New System.Drawing.Point(9, 9)
        Me.chkIs18Jan.Name = "chkIs18Jan"
        Me.chkIs18Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Jan.TabIndex = 483
        Me.chkIs18Jan.TabStop = False
        Me.chkIs18Jan.UseVisualStyleBackColor = True
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.Transparent
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Controls.Add(Me.chkIs18AllMonths)
        Me.Panel43.Location = New System.Drawing.Point(322, 160)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(45, 32)
        Me.Panel43.TabIndex = 60
        '
        'chkIs18AllMonths
        '
        Me.chkIs18AllMonths.AutoSize = True
        Me.chkIs18AllMonths.Enabled = False
        Me.chkIs18AllMonths.Location = New System.Drawing.Point(16, 9)
        Me.chkIs18AllMonths.Name = "chkIs18AllMonths"
        Me.chkIs18AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18AllMonths.TabIndex = 3
        Me.chkIs18AllMonths.UseVisualStyleBackColor = True
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Transparent
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Controls.Add(Me.DtpL18_Dob)
        Me.Panel44.Location = New System.Drawing.Point(253, 160)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(71, 32)
        Me.Panel44.TabIndex = 59
        '
        'DtpL18_Dob
        '
        Me.DtpL18_Dob.AcceptsReturn = True
        Me.DtpL18_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL18_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL18_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL18_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL18_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL18_Dob.Location = New System.Drawing.Point(2, 14)
        Me.DtpL18_Dob.MaxLength = 10
        Me.DtpL18_Dob.Name = "DtpL18_Dob"
        Me.DtpL18_Dob.ReadOnly = True
        Me.DtpL18_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL18_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL18_Dob.TabIndex = 2
        Me.DtpL18_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.Transparent
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.txtL18_TIN)
        Me.Panel45.Location = New System.Drawing.Point(183, 160)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(72, 32)
        Me.Panel45.TabIndex = 58
        '
        'txtL18_TIN
        '
        Me.txtL18_TIN.AcceptsReturn = True
        Me.txtL18_TIN.BackColor = System.Drawing.Color.White
        Me.txtL18_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL18_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL18_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL18_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL18_TIN.Location = New System.Drawing.Point(2, 14)
        Me.txtL18_TIN.MaxLength = 11
        Me.txtL18_TIN.Name = "txtL18_TIN"
        Me.txtL18_TIN.ReadOnly = True
        Me.txtL18_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL18_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL18_TIN.TabIndex = 1
        Me.txtL18_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.chkIs17Nov)
        Me.Panel20.Location = New System.Drawing.Point(675, 129)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(33, 32)
        Me.Panel20.TabIndex = 55
        '
        'chkIs17Nov
        '
        Me.chkIs17Nov.AutoSize = True
        Me.chkIs17Nov.Enabled = False
        Me.chkIs17Nov.Location = New System.Drawing.Point(9, 9)
        Me.chkIs17Nov.Name = "chkIs17Nov"
        Me.chkIs17Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Nov.TabIndex = 483
        Me.chkIs17Nov.TabStop = False
        Me.chkIs17Nov.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.chkIs17Oct)
        Me.Panel21.Location = New System.Drawing.Point(644, 129)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(33, 32)
        Me.Panel21.TabIndex = 54
        '
        'chkIs17Oct
        '
        Me.chkIs17Oct.AutoSize = True
        Me.chkIs17Oct.Enabled = False
        Me.chkIs17Oct.Location = New System.Drawing.Point(9, 9)
        Me.chkIs17Oct.Name = "chkIs17Oct"
        Me.chkIs17Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Oct.TabIndex = 483
        Me.chkIs17Oct.TabStop = False
        Me.chkIs17Oct.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.chkIs17Sep)
        Me.Panel22.Location = New System.Drawing.Point(613, 129)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(33, 32)
        Me.Panel22.TabIndex = 53
        '
        'chkIs17Sep
        '
        Me.chkIs17Sep.AutoSize = True
        Me.chkIs17Sep.Enabled = False
        Me.chkIs17Sep.Location = New System.Drawing.Point(9, 9)
        Me.chkIs17Sep.Name = "chkIs17Sep"
        Me.chkIs17Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Sep.TabIndex = 483
        Me.chkIs17Sep.TabStop = False
        Me.chkIs17Sep.UseVisualStyleBackColor = True
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.chkIs17Aug)
        Me.Panel23.Location = New System.Drawing.Point(582, 129)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(33, 32)
        Me.Panel23.TabIndex = 52
        '
        'chkIs17Aug
        '
        Me.chkIs17Aug.AutoSize = True
        Me.chkIs17Aug.Enabled = False
        Me.chkIs17Aug.Location = New System.Drawing.Point(9, 9)
        Me.chkIs17Aug.Name = "chkIs17Aug"
        Me.chkIs17Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Aug.TabIndex = 483
        Me.chkIs17Aug.TabStop = False
        Me.chkIs17Aug.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.chkIs17Dec)
        Me.Panel24.Location = New System.Drawing.Point(706, 129)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(33, 32)
        Me.Panel24.TabIndex = 56
        '
        'chkIs17Dec
        '
        Me.chkIs17Dec.AutoSize = True
        Me.chkIs17Dec.Enabled = False
        Me.chkIs17Dec.Location = New System.Drawing.Point(9, 9)
        Me.chkIs17Dec.Name = "chkIs17Dec"
        Me.chkIs17Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Dec.TabIndex = 483
        Me.chkIs17Dec.TabStop = False
        Me.chkIs17Dec.UseVisualStyleBackColor = True
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.chkIs17July)
        Me.Panel25.Location = New System.Drawing.Point(551, 129)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(33, 32)
        Me.Panel25.TabIndex = 51
        '
        'chkIs17July
        '
        Me.chkIs17July.AutoSize = True
        Me.chkIs17July.Enabled = False
        Me.chkIs17July.Location = New System.Drawing.Point(9, 9)
        Me.chkIs17July.Name = "chkIs17July"
        Me.chkIs17July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17July.TabIndex = 483
        Me.chkIs17July.TabStop = False
        Me.chkIs17July.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.chkIs17May)
        Me.Panel10.Location = New System.Drawing.Point(489, 129)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(33, 32)
        Me.Panel10.TabIndex = 49
        '
        'chkIs17May
        '
        Me.chkIs17May.AutoSize = True
        Me.chkIs17May.Enabled = False
        Me.chkIs17May.Location = New System.Drawing.Point(9, 9)
        Me.chkIs17May.Name = "chkIs17May"
        Me.chkIs17May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17May.TabIndex = 483
        Me.chkIs17May.TabStop = False
        Me.chkIs17May.UseVisualStyleBackColor = True
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.chkIs17April)
        Me.Panel15.Location = New System.Drawing.Point(458, 129)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(33, 32)
        Me.Panel15.TabIndex = 48
        '
        'chkIs17April
        '
        Me.chkIs17April.AutoSize = True
        Me.chkIs17April.Enabled = False
        Me.chkIs17April.Location = New System.Drawing.Point(9, 9)
        Me.chkIs17April.Name = "chkIs17April"
        Me.chkIs17April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17April.TabIndex = 483
        Me.chkIs17April.TabStop = False
        Me.chkIs17April.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.chkIs17Mar)
        Me.Panel17.Location = New System.Drawing.Point(427, 129)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(33, 32)
        Me.Panel17.TabIndex = 47
        '
        'chkIs17Mar
        '
        Me.chkIs17Mar.AutoSize = True
        Me.chkIs17Mar.Enabled = False
        Me.chkIs17Mar.Location = New System.Drawing.Point(9, 9)
        Me.chkIs17Mar.Name = "chkIs17Mar"
        Me.chkIs17Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Mar.TabIndex = 483
        Me.chkIs17Mar.TabStop = False
        Me.chkIs17Mar.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.chkIs17Feb)
        Me.Panel19.Location = New System.Drawing.Point(396, 129)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(33, 32)
        Me.Panel19.TabIndex = 46
        '
        'chkIs17Feb
        '
        Me.chkIs17Feb.AutoSize = True
        Me.chkIs17Feb.Enabled = False
        Me.chkIs17Feb.Location = New System.Drawing.Point(9, 9)
        Me.chkIs17Feb.Name = "chkIs17Feb"
        Me.chkIs17Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Feb.TabIndex = 483
        Me.chkIs17Feb.TabStop = False
        Me.chkIs17Feb.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.chkIs17June)
        Me.Panel9.Location = New System.Drawing.Point(520, 129)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(33, 32)
        Me.Panel9.TabIndex = 50
        '
        'chkIs17June
        '
        Me.chkIs17June.AutoSize = True
        Me.chkIs17June.Enabled = False
        Me.chkIs17June.Location = New System.Drawing.Point(9, 9)
        Me.chkIs17June.Name = "chkIs17June"
        Me.chkIs17June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17June.TabIndex = 483
        Me.chkIs17June.TabStop = False
        Me.chkIs17June.UseVisualStyleBackColor = True
        '
        'Panel141
        '
        Me.Panel141.BackColor = System.Drawing.Color.Transparent
        Me.Panel141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel141.Controls.Add(Me.Label62)
        Me.Panel141.Location = New System.Drawing.Point(675, 106)
        Me.Panel141.Name = "Panel141"
        Me.Panel141.Size = New System.Drawing.Size(34, 24)
        Me.Panel141.TabIndex = 1803
        Me.Panel141.TabStop = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label62.Location = New System.Drawing.Point(3, 4)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(26, 14)
        Me.Label62.TabIndex = 475
        Me.Label62.Text = "Nov"
        '
        'Panel142
        '
        Me.Panel142.BackColor = System.Drawing.Color.Transparent
        Me.Panel142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel142.Controls.Add(Me.Label63)
        Me.Panel142.Location = New System.Drawing.Point(644, 106)
        Me.Panel142.Name = "Panel142"
        Me.Panel142.Size = New System.Drawing.Size(34, 24)
        Me.Panel142.TabIndex = 1802
        Me.Panel142.TabStop = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label63.Location = New System.Drawing.Point(3, 4)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(24, 14)
        Me.Label63.TabIndex = 475
        Me.Label63.Text = "Oct"
        '
        'Panel143
        '
        Me.Panel143.BackColor = System.Drawing.Color.Transparent
        Me.Panel143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel143.Controls.Add(Me.Label64)
        Me.Panel143.Location = New System.Drawing.Point(613, 106)
        Me.Panel143.Name = "Panel143"
        Me.Panel143.Size = New System.Drawing.Size(34, 24)
        Me.Panel143.TabIndex = 1801
        Me.Panel143.TabStop = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label64.Location = New System.Drawing.Point(3, 4)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(29, 14)
        Me.Label64.TabIndex = 475
        Me.Label64.Text = "Sept"
        '
        'Panel136
        '
        Me.Panel136.BackColor = System.Drawing.Color.Transparent
        Me.Panel136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel136.Controls.Add(Me.Label57)
        Me.Panel136.Location = New System.Drawing.Point(582, 106)
        Me.Panel136.Name = "Panel136"
        Me.Panel136.Size = New System.Drawing.Size(34, 24)
        Me.Panel136.TabIndex = 1800
        Me.Panel136.TabStop = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label57.Location = New System.Drawing.Point(3, 4)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(27, 14)
        Me.Label57.TabIndex = 475
        Me.Label57.Text = "Aug"
        '
        'Panel137
        '
        Me.Panel137.BackColor = System.Drawing.Color.Transparent
        Me.Panel137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel137.Controls.Add(Me.Label58)
        Me.Panel137.Location = New System.Drawing.Point(551, 106)
        Me.Panel137.Name = "Panel137"
        Me.Panel137.Size = New System.Drawing.Size(34, 24)
        Me.Panel137.TabIndex = 1799
        Me.Panel137.TabStop = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label58.Location = New System.Drawing.Point(3, 4)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(26, 14)
        Me.Label58.TabIndex = 475
        Me.Label58.Text = "July"
        '
        'Panel138
        '
        Me.Panel138.BackColor = System.Drawing.Color.Transparent
        Me.Panel138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel138.Controls.Add(Me.Label59)
        Me.Panel138.Location = New System.Drawing.Point(520, 106)
        Me.Panel138.Name = "Panel138"
        Me.Panel138.Size = New System.Drawing.Size(34, 24)
        Me.Panel138.TabIndex = 1798
        Me.Panel138.TabStop = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label59.Location = New System.Drawing.Point(2, 4)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(30, 14)
        Me.Label59.TabIndex = 475
        Me.Label59.Text = "June"
        '
        'Panel139
        '
        Me.Panel139.BackColor = System.Drawing.Color.Transparent
        Me.Panel139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel139.Controls.Add(Me.Label60)
        Me.Panel139.Location = New System.Drawing.Point(489, 106)
        Me.Panel139.Name = "Panel139"
        Me.Panel139.Size = New System.Drawing.Size(34, 24)
        Me.Panel139.TabIndex = 1797
        Me.Panel139.TabStop = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label60.Location = New System.Drawing.Point(3, 4)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(27, 14)
        Me.Label60.TabIndex = 475
        Me.Label60.Text = "May"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel134
        '
        Me.Panel134.BackColor = System.Drawing.Color.Transparent
        Me.Panel134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel134.Controls.Add(Me.Label55)
        Me.Panel134.Location = New System.Drawing.Point(458, 106)
        Me.Panel134.Name = "Panel134"
        Me.Panel134.Size = New System.Drawing.Size(34, 24)
        Me.Panel134.TabIndex = 1796
        Me.Panel134.TabStop = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label55.Location = New System.Drawing.Point(3, 4)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(25, 14)
        Me.Label55.TabIndex = 475
        Me.Label55.Text = "Apr"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel135
        '
        Me.Panel135.BackColor = System.Drawing.Color.Transparent
        Me.Panel135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel135.Controls.Add(Me.Label56)
        Me.Panel135.Location = New System.Drawing.Point(427, 106)
        Me.Panel135.Name = "Panel135"
        Me.Panel135.Size = New System.Drawing.Size(34, 24)
        Me.Panel135.TabIndex = 1795
        Me.Panel135.TabStop = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label56.Location = New System.Drawing.Point(3, 4)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(25, 14)
        Me.Label56.TabIndex = 475
        Me.Label56.Text = "Mar"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel133
        '
        Me.Panel133.BackColor = System.Drawing.Color.Transparent
        Me.Panel133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel133.Controls.Add(Me.Label53)
        Me.Panel133.Location = New System.Drawing.Point(396, 106)
        Me.Panel133.Name = "Panel133"
        Me.Panel133.Size = New System.Drawing.Size(34, 24)
        Me.Panel133.TabIndex = 1794
        Me.Panel133.TabStop = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label53.Location = New System.Drawing.Point(3, 4)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(25, 14)
        Me.Label53.TabIndex = 475
        Me.Label53.Text = "Feb"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel132
        '
        Me.Panel132.BackColor = System.Drawing.Color.Transparent
        Me.Panel132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel132.Controls.Add(Me.Label125)
        Me.Panel132.Location = New System.Drawing.Point(365, 106)
        Me.Panel132.Name = "Panel132"
        Me.Panel132.Size = New System.Drawing.Size(34, 24)
        Me.Panel132.TabIndex = 1793
        Me.Panel132.TabStop = True
        '
        'Label125
        '
        Me.Label125.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label125.Location = New System.Drawing.Point(3, 4)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(24, 14)
        Me.Label125.TabIndex = 475
        Me.Label125.Text = "Jan"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label52)
        Me.Panel7.Location = New System.Drawing.Point(365, 71)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(374, 36)
        Me.Panel7.TabIndex = 1792
        Me.Panel7.TabStop = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label52.Location = New System.Drawing.Point(120, 10)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(122, 14)
        Me.Label52.TabIndex = 400
        Me.Label52.Text = "(e) Months of Coverage"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label51.Location = New System.Drawing.Point(4, 4)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(165, 15)
        Me.Label51.TabIndex = 1791
        Me.Label51.Text = "Part III:  Covered Individuals "
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label118.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label118.Location = New System.Drawing.Point(32, 45)
        Me.Label118.Name = "Label118"
        Me.Label118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label118.Size = New System.Drawing.Size(633, 12)
        Me.Label118.TabIndex = 400
        Me.Label118.Text = "If Employer provided self-insured coverage, check the box and enter the informati"& _
    "on for each individual enrolled in coverage, including the employee."
        '
        'chkIsCOVERAGE
        '
        Me.chkIsCOVERAGE.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.chkIsCOVERAGE.Location = New System.Drawing.Point(677, 44)
        Me.chkIsCOVERAGE.Name = "chkIsCOVERAGE"
        Me.chkIsCOVERAGE.Size = New System.Drawing.Size(19, 17)
        Me.chkIsCOVERAGE.TabIndex = 40
        Me.chkIsCOVERAGE.TabStop = False
        Me.chkIsCOVERAGE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsCOVERAGE.UseVisualStyleBackColor = True
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.Transparent
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Controls.Add(Me.chkIs17Jan)
        Me.Panel49.Location = New System.Drawing.Point(365, 129)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(33, 32)
        Me.Panel49.TabIndex = 45
        '
        'chkIs17Jan
        '
        Me.chkIs17Jan.AutoSize = True
        Me.chkIs17Jan.Enabled = False
        Me.chkIs17Jan.Location = New System.Drawing.Point(9, 9)
        Me.chkIs17Jan.Name = "chkIs17Jan"
        Me.chkIs17Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Jan.TabIndex = 483
        Me.chkIs17Jan.TabStop = False
        Me.chkIs17Jan.UseVisualStyleBackColor = True
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.Transparent
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Controls.Add(Me.chkIs17AllMonths)
        Me.Panel51.Location = New System.Drawing.Point(322, 129)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(45, 32)
        Me.Panel51.TabIndex = 44
        '
        'chkIs17AllMonths
        '
        Me.chkIs17AllMonths.AutoSize = True
        Me.chkIs17AllMonths.Enabled = False
        Me.chkIs17AllMonths.Location = New System.Drawing.Point(16, 9)
        Me.chkIs17AllMonths.Name = "chkIs17AllMonths"
        Me.chkIs17AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17AllMonths.TabIndex = 3
        Me.chkIs17AllMonths.UseVisualStyleBackColor = True
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Transparent
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.DtpL17_Dob)
        Me.Panel38.Location = New System.Drawing.Point(253, 129)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(71, 32)
        Me.Panel38.TabIndex = 43
        '
        'DtpL17_Dob
        '
        Me.DtpL17_Dob.AcceptsReturn = True
        Me.DtpL17_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL17_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL17_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL17_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL17_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL17_Dob.Location = New System.Drawing.Point(2, 14)
        Me.DtpL17_Dob.MaxLength = 10
        Me.DtpL17_Dob.Name = "DtpL17_Dob"
        Me.DtpL17_Dob.ReadOnly = True
        Me.DtpL17_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL17_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL17_Dob.TabIndex = 2
        Me.DtpL17_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.txtL17_TIN)
        Me.Panel31.Location = New System.Drawing.Point(183, 129)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(72, 32)
        Me.Panel31.TabIndex = 42
        '
        'txtL17_TIN
        '
        Me.txtL17_TIN.AcceptsReturn = True
        Me.txtL17_TIN.BackColor = System.Drawing.Color.White
        Me.txtL17_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL17_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL17_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL17_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL17_TIN.Location = New System.Drawing.Point(2, 14)
        Me.txtL17_TIN.MaxLength = 11
        Me.txtL17_TIN.Name = "txtL17_TIN"
        Me.txtL17_TIN.ReadOnly = True
        Me.txtL17_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL17_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL17_TIN.TabIndex = 1
        Me.txtL17_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label119)
        Me.Panel8.Location = New System.Drawing.Point(6, 71)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(179, 58)
        Me.Panel8.TabIndex = 1753
        Me.Panel8.TabStop = True
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label119.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label119.Location = New System.Drawing.Point(3, 3)
        Me.Label119.Name = "Label119"
    End Sub
End Class
