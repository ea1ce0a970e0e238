Partial Class IrsForm1095Cuc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.Panel250.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel250.Controls.Add(Me.chkIs23Sep)
        Me.Panel250.Location = New System.Drawing.Point(615, 75)
        Me.Panel250.Name = "Panel250"
        Me.Panel250.Size = New System.Drawing.Size(33, 26)
        Me.Panel250.TabIndex = 149
        '
        'chkIs23Sep
        '
        Me.chkIs23Sep.AutoSize = True
        Me.chkIs23Sep.Enabled = False
        Me.chkIs23Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs23Sep.Name = "chkIs23Sep"
        Me.chkIs23Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Sep.TabIndex = 483
        Me.chkIs23Sep.TabStop = False
        Me.chkIs23Sep.UseVisualStyleBackColor = True
        '
        'Panel251
        '
        Me.Panel251.BackColor = System.Drawing.Color.Transparent
        Me.Panel251.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel251.Controls.Add(Me.chkIs23Aug)
        Me.Panel251.Location = New System.Drawing.Point(584, 75)
        Me.Panel251.Name = "Panel251"
        Me.Panel251.Size = New System.Drawing.Size(33, 26)
        Me.Panel251.TabIndex = 148
        '
        'chkIs23Aug
        '
        Me.chkIs23Aug.AutoSize = True
        Me.chkIs23Aug.Enabled = False
        Me.chkIs23Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs23Aug.Name = "chkIs23Aug"
        Me.chkIs23Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Aug.TabIndex = 483
        Me.chkIs23Aug.TabStop = False
        Me.chkIs23Aug.UseVisualStyleBackColor = True
        '
        'Panel252
        '
        Me.Panel252.BackColor = System.Drawing.Color.Transparent
        Me.Panel252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel252.Controls.Add(Me.chkIs23Dec)
        Me.Panel252.Location = New System.Drawing.Point(708, 75)
        Me.Panel252.Name = "Panel252"
        Me.Panel252.Size = New System.Drawing.Size(33, 26)
        Me.Panel252.TabIndex = 152
        '
        'chkIs23Dec
        '
        Me.chkIs23Dec.AutoSize = True
        Me.chkIs23Dec.Enabled = False
        Me.chkIs23Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs23Dec.Name = "chkIs23Dec"
        Me.chkIs23Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Dec.TabIndex = 483
        Me.chkIs23Dec.TabStop = False
        Me.chkIs23Dec.UseVisualStyleBackColor = True
        '
        'Panel253
        '
        Me.Panel253.BackColor = System.Drawing.Color.Transparent
        Me.Panel253.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel253.Controls.Add(Me.chkIs23July)
        Me.Panel253.Location = New System.Drawing.Point(553, 75)
        Me.Panel253.Name = "Panel253"
        Me.Panel253.Size = New System.Drawing.Size(33, 26)
        Me.Panel253.TabIndex = 147
        '
        'chkIs23July
        '
        Me.chkIs23July.AutoSize = True
        Me.chkIs23July.Enabled = False
        Me.chkIs23July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs23July.Name = "chkIs23July"
        Me.chkIs23July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23July.TabIndex = 483
        Me.chkIs23July.TabStop = False
        Me.chkIs23July.UseVisualStyleBackColor = True
        '
        'Panel254
        '
        Me.Panel254.BackColor = System.Drawing.Color.Transparent
        Me.Panel254.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel254.Controls.Add(Me.chkIs23May)
        Me.Panel254.Location = New System.Drawing.Point(490, 75)
        Me.Panel254.Name = "Panel254"
        Me.Panel254.Size = New System.Drawing.Size(33, 26)
        Me.Panel254.TabIndex = 145
        '
        'chkIs23May
        '
        Me.chkIs23May.AutoSize = True
        Me.chkIs23May.Enabled = False
        Me.chkIs23May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs23May.Name = "chkIs23May"
        Me.chkIs23May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23May.TabIndex = 483
        Me.chkIs23May.TabStop = False
        Me.chkIs23May.UseVisualStyleBackColor = True
        '
        'Panel255
        '
        Me.Panel255.BackColor = System.Drawing.Color.Transparent
        Me.Panel255.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel255.Controls.Add(Me.chkIs23April)
        Me.Panel255.Location = New System.Drawing.Point(459, 75)
        Me.Panel255.Name = "Panel255"
        Me.Panel255.Size = New System.Drawing.Size(33, 26)
        Me.Panel255.TabIndex = 144
        '
        'chkIs23April
        '
        Me.chkIs23April.AutoSize = True
        Me.chkIs23April.Enabled = False
        Me.chkIs23April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs23April.Name = "chkIs23April"
        Me.chkIs23April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23April.TabIndex = 483
        Me.chkIs23April.TabStop = False
        Me.chkIs23April.UseVisualStyleBackColor = True
        '
        'Panel256
        '
        Me.Panel256.BackColor = System.Drawing.Color.Transparent
        Me.Panel256.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel256.Controls.Add(Me.chkIs23Mar)
        Me.Panel256.Location = New System.Drawing.Point(428, 75)
        Me.Panel256.Name = "Panel256"
        Me.Panel256.Size = New System.Drawing.Size(33, 26)
        Me.Panel256.TabIndex = 143
        '
        'chkIs23Mar
        '
        Me.chkIs23Mar.AutoSize = True
        Me.chkIs23Mar.Enabled = False
        Me.chkIs23Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs23Mar.Name = "chkIs23Mar"
        Me.chkIs23Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Mar.TabIndex = 483
        Me.chkIs23Mar.TabStop = False
        Me.chkIs23Mar.UseVisualStyleBackColor = True
        '
        'Panel257
        '
        Me.Panel257.BackColor = System.Drawing.Color.Transparent
        Me.Panel257.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel257.Controls.Add(Me.chkIs23Feb)
        Me.Panel257.Location = New System.Drawing.Point(397, 75)
        Me.Panel257.Name = "Panel257"
        Me.Panel257.Size = New System.Drawing.Size(33, 26)
        Me.Panel257.TabIndex = 142
        '
        'chkIs23Feb
        '
        Me.chkIs23Feb.AutoSize = True
        Me.chkIs23Feb.Enabled = False
        Me.chkIs23Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs23Feb.Name = "chkIs23Feb"
        Me.chkIs23Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Feb.TabIndex = 483
        Me.chkIs23Feb.TabStop = False
        Me.chkIs23Feb.UseVisualStyleBackColor = True
        '
        'Panel258
        '
        Me.Panel258.BackColor = System.Drawing.Color.Transparent
        Me.Panel258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel258.Controls.Add(Me.chkIs23June)
        Me.Panel258.Location = New System.Drawing.Point(521, 75)
        Me.Panel258.Name = "Panel258"
        Me.Panel258.Size = New System.Drawing.Size(33, 26)
        Me.Panel258.TabIndex = 146
        '
        'chkIs23June
        '
        Me.chkIs23June.AutoSize = True
        Me.chkIs23June.Enabled = False
        Me.chkIs23June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs23June.Name = "chkIs23June"
        Me.chkIs23June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23June.TabIndex = 483
        Me.chkIs23June.TabStop = False
        Me.chkIs23June.UseVisualStyleBackColor = True
        '
        'Panel259
        '
        Me.Panel259.BackColor = System.Drawing.Color.Transparent
        Me.Panel259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel259.Controls.Add(Me.Label75)
        Me.Panel259.Location = New System.Drawing.Point(709, 52)
        Me.Panel259.Name = "Panel259"
        Me.Panel259.Size = New System.Drawing.Size(32, 24)
        Me.Panel259.TabIndex = 1917
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label75.Location = New System.Drawing.Point(3, 4)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(26, 14)
        Me.Label75.TabIndex = 475
        Me.Label75.Text = "Dec"
        '
        'Panel260
        '
        Me.Panel260.BackColor = System.Drawing.Color.Transparent
        Me.Panel260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel260.Controls.Add(Me.Label76)
        Me.Panel260.Location = New System.Drawing.Point(677, 52)
        Me.Panel260.Name = "Panel260"
        Me.Panel260.Size = New System.Drawing.Size(33, 24)
        Me.Panel260.TabIndex = 1916
        Me.Panel260.TabStop = True
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label76.Location = New System.Drawing.Point(3, 4)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(26, 14)
        Me.Label76.TabIndex = 475
        Me.Label76.Text = "Nov"
        '
        'Panel261
        '
        Me.Panel261.BackColor = System.Drawing.Color.Transparent
        Me.Panel261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel261.Controls.Add(Me.Label77)
        Me.Panel261.Location = New System.Drawing.Point(646, 52)
        Me.Panel261.Name = "Panel261"
        Me.Panel261.Size = New System.Drawing.Size(33, 24)
        Me.Panel261.TabIndex = 1915
        Me.Panel261.TabStop = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label77.Location = New System.Drawing.Point(3, 4)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(24, 14)
        Me.Label77.TabIndex = 475
        Me.Label77.Text = "Oct"
        '
        'Panel262
        '
        Me.Panel262.BackColor = System.Drawing.Color.Transparent
        Me.Panel262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel262.Controls.Add(Me.Label78)
        Me.Panel262.Location = New System.Drawing.Point(615, 52)
        Me.Panel262.Name = "Panel262"
        Me.Panel262.Size = New System.Drawing.Size(33, 24)
        Me.Panel262.TabIndex = 1914
        Me.Panel262.TabStop = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label78.Location = New System.Drawing.Point(3, 4)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(29, 14)
        Me.Label78.TabIndex = 475
        Me.Label78.Text = "Sept"
        '
        'Panel263
        '
        Me.Panel263.BackColor = System.Drawing.Color.Transparent
        Me.Panel263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel263.Controls.Add(Me.Label79)
        Me.Panel263.Location = New System.Drawing.Point(584, 52)
        Me.Panel263.Name = "Panel263"
        Me.Panel263.Size = New System.Drawing.Size(33, 24)
        Me.Panel263.TabIndex = 1913
        Me.Panel263.TabStop = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label79.Location = New System.Drawing.Point(3, 4)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(27, 14)
        Me.Label79.TabIndex = 475
        Me.Label79.Text = "Aug"
        '
        'Panel264
        '
        Me.Panel264.BackColor = System.Drawing.Color.Transparent
        Me.Panel264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel264.Controls.Add(Me.Label80)
        Me.Panel264.Location = New System.Drawing.Point(553, 52)
        Me.Panel264.Name = "Panel264"
        Me.Panel264.Size = New System.Drawing.Size(33, 24)
        Me.Panel264.TabIndex = 1912
        Me.Panel264.TabStop = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label80.Location = New System.Drawing.Point(3, 4)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(26, 14)
        Me.Label80.TabIndex = 475
        Me.Label80.Text = "July"
        '
        'Panel265
        '
        Me.Panel265.BackColor = System.Drawing.Color.Transparent
        Me.Panel265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel265.Controls.Add(Me.Label81)
        Me.Panel265.Location = New System.Drawing.Point(522, 52)
        Me.Panel265.Name = "Panel265"
        Me.Panel265.Size = New System.Drawing.Size(33, 24)
        Me.Panel265.TabIndex = 1911
        Me.Panel265.TabStop = True
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label81.Location = New System.Drawing.Point(3, 4)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(30, 14)
        Me.Label81.TabIndex = 475
        Me.Label81.Text = "June"
        '
        'Panel266
        '
        Me.Panel266.BackColor = System.Drawing.Color.Transparent
        Me.Panel266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel266.Controls.Add(Me.Label82)
        Me.Panel266.Location = New System.Drawing.Point(490, 52)
        Me.Panel266.Name = "Panel266"
        Me.Panel266.Size = New System.Drawing.Size(33, 24)
        Me.Panel266.TabIndex = 1910
        Me.Panel266.TabStop = True
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label82.Location = New System.Drawing.Point(3, 4)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(27, 14)
        Me.Label82.TabIndex = 475
        Me.Label82.Text = "May"
        '
        'Panel267
        '
        Me.Panel267.BackColor = System.Drawing.Color.Transparent
        Me.Panel267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel267.Controls.Add(Me.Label83)
        Me.Panel267.Location = New System.Drawing.Point(459, 52)
        Me.Panel267.Name = "Panel267"
        Me.Panel267.Size = New System.Drawing.Size(33, 24)
        Me.Panel267.TabIndex = 1909
        Me.Panel267.TabStop = True
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label83.Location = New System.Drawing.Point(3, 4)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(25, 14)
        Me.Label83.TabIndex = 475
        Me.Label83.Text = "Apr"
        '
        'Panel268
        '
        Me.Panel268.BackColor = System.Drawing.Color.Transparent
        Me.Panel268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel268.Controls.Add(Me.Label84)
        Me.Panel268.Location = New System.Drawing.Point(428, 52)
        Me.Panel268.Name = "Panel268"
        Me.Panel268.Size = New System.Drawing.Size(33, 24)
        Me.Panel268.TabIndex = 1908
        Me.Panel268.TabStop = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label84.Location = New System.Drawing.Point(3, 4)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(25, 14)
        Me.Label84.TabIndex = 475
        Me.Label84.Text = "Mar"
        '
        'Panel269
        '
        Me.Panel269.BackColor = System.Drawing.Color.Transparent
        Me.Panel269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel269.Controls.Add(Me.Label85)
        Me.Panel269.Location = New System.Drawing.Point(397, 52)
        Me.Panel269.Name = "Panel269"
        Me.Panel269.Size = New System.Drawing.Size(33, 24)
        Me.Panel269.TabIndex = 1907
        Me.Panel269.TabStop = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label85.Location = New System.Drawing.Point(3, 4)
        Me.Label85.Name = "Label85"
        Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label85.Size = New System.Drawing.Size(25, 14)
        Me.Label85.TabIndex = 475
        Me.Label85.Text = "Feb"
        '
        'Panel270
        '
        Me.Panel270.BackColor = System.Drawing.Color.Transparent
        Me.Panel270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel270.Controls.Add(Me.Label86)
        Me.Panel270.Location = New System.Drawing.Point(365, 52)
        Me.Panel270.Name = "Panel270"
        Me.Panel270.Size = New System.Drawing.Size(33, 24)
        Me.Panel270.TabIndex = 1906
        Me.Panel270.TabStop = True
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label86.Location = New System.Drawing.Point(3, 4)
        Me.Label86.Name = "Label86"
        Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label86.Size = New System.Drawing.Size(24, 14)
        Me.Label86.TabIndex = 475
        Me.Label86.Text = "Jan"
        '
        'Panel271
        '
        Me.Panel271.BackColor = System.Drawing.Color.Transparent
        Me.Panel271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel271.Controls.Add(Me.Label87)
        Me.Panel271.Location = New System.Drawing.Point(365, 17)
        Me.Panel271.Name = "Panel271"
        Me.Panel271.Size = New System.Drawing.Size(376, 36)
        Me.Panel271.TabIndex = 1905
        Me.Panel271.TabStop = True
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label87.Location = New System.Drawing.Point(120, 10)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label87.Size = New System.Drawing.Size(122, 14)
        Me.Label87.TabIndex = 400
        Me.Label87.Text = "(e) Months of Coverage"
        '
        'Panel272
        '
        Me.Panel272.BackColor = System.Drawing.Color.Transparent
        Me.Panel272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel272.Controls.Add(Me.chkIs23Jan)
        Me.Panel272.Location = New System.Drawing.Point(365, 75)
        Me.Panel272.Name = "Panel272"
        Me.Panel272.Size = New System.Drawing.Size(33, 26)
        Me.Panel272.TabIndex = 141
        '
        'chkIs23Jan
        '
        Me.chkIs23Jan.AutoSize = True
        Me.chkIs23Jan.Enabled = False
        Me.chkIs23Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs23Jan.Name = "chkIs23Jan"
        Me.chkIs23Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Jan.TabIndex = 483
        Me.chkIs23Jan.TabStop = False
        Me.chkIs23Jan.UseVisualStyleBackColor = True
        '
        'Panel273
        '
        Me.Panel273.BackColor = System.Drawing.Color.Transparent
        Me.Panel273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel273.Controls.Add(Me.chkIs23AllMonths)
        Me.Panel273.Location = New System.Drawing.Point(322, 75)
        Me.Panel273.Name = "Panel273"
        Me.Panel273.Size = New System.Drawing.Size(45, 26)
        Me.Panel273.TabIndex = 140
        '
        'chkIs23AllMonths
        '
        Me.chkIs23AllMonths.AutoSize = True
        Me.chkIs23AllMonths.Enabled = False
        Me.chkIs23AllMonths.Location = New System.Drawing.Point(15, 5)
        Me.chkIs23AllMonths.Name = "chkIs23AllMonths"
        Me.chkIs23AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23AllMonths.TabIndex = 3
        Me.chkIs23AllMonths.UseVisualStyleBackColor = True
        '
        'Panel274
        '
        Me.Panel274.BackColor = System.Drawing.Color.Transparent
        Me.Panel274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel274.Controls.Add(Me.Label88)
        Me.Panel274.Location = New System.Drawing.Point(322, 17)
        Me.Panel274.Name = "Panel274"
        Me.Panel274.Size = New System.Drawing.Size(45, 58)
        Me.Panel274.TabIndex = 1898
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label88.Location = New System.Drawing.Point(0, 3)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(42, 50)
        Me.Label88.TabIndex = 400
        Me.Label88.Text = "(d) Covered all 12 months"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel275
        '
        Me.Panel275.BackColor = System.Drawing.Color.Transparent
        Me.Panel275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel275.Controls.Add(Me.Label89)
        Me.Panel275.Location = New System.Drawing.Point(253, 17)
        Me.Panel275.Name = "Panel275"
        Me.Panel275.Size = New System.Drawing.Size(71, 58)
        Me.Panel275.TabIndex = 1897
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label89.Location = New System.Drawing.Point(1, 3)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(66, 50)
        Me.Label89.TabIndex = 400
        Me.Label89.Text = "(c) DOB (If SSN or other TIN is not available)"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel276
        '
        Me.Panel276.BackColor = System.Drawing.Color.Transparent
        Me.Panel276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel276.Controls.Add(Me.DtpL23_Dob)
        Me.Panel276.Location = New System.Drawing.Point(253, 75)
        Me.Panel276.Name = "Panel276"
        Me.Panel276.Size = New System.Drawing.Size(71, 26)
        Me.Panel276.TabIndex = 139
        '
        'DtpL23_Dob
        '
        Me.DtpL23_Dob.AcceptsReturn = True
        Me.DtpL23_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL23_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL23_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL23_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL23_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL23_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL23_Dob.MaxLength = 10
        Me.DtpL23_Dob.Name = "DtpL23_Dob"
        Me.DtpL23_Dob.ReadOnly = True
        Me.DtpL23_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL23_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL23_Dob.TabIndex = 2
        Me.DtpL23_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel277
        '
        Me.Panel277.BackColor = System.Drawing.Color.Transparent
        Me.Panel277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel277.Controls.Add(Me.Label90)
        Me.Panel277.Location = New System.Drawing.Point(183, 17)
        Me.Panel277.Name = "Panel277"
        Me.Panel277.Size = New System.Drawing.Size(72, 58)
        Me.Panel277.TabIndex = 1895
        Me.Panel277.TabStop = True
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label90.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label90.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label90.Location = New System.Drawing.Point(3, 3)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(62, 30)
        Me.Label90.TabIndex = 400
        Me.Label90.Text = "(b) SSN or other TIN"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel278
        '
        Me.Panel278.BackColor = System.Drawing.Color.Transparent
        Me.Panel278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel278.Controls.Add(Me.txtL23_TIN)
        Me.Panel278.Location = New System.Drawing.Point(183, 75)
        Me.Panel278.Name = "Panel278"
        Me.Panel278.Size = New System.Drawing.Size(72, 26)
        Me.Panel278.TabIndex = 138
        '
        'txtL23_TIN
        '
        Me.txtL23_TIN.AcceptsReturn = True
        Me.txtL23_TIN.BackColor = System.Drawing.Color.White
        Me.txtL23_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL23_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL23_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL23_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL23_TIN.Location = New System.Drawing.Point(2, 5)
        Me.txtL23_TIN.MaxLength = 11
        Me.txtL23_TIN.Name = "txtL23_TIN"
        Me.txtL23_TIN.ReadOnly = True
        Me.txtL23_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL23_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL23_TIN.TabIndex = 1
        Me.txtL23_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblInstruction
        '
        Me.lblInstruction.BackColor = System.Drawing.Color.Transparent
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(5, 456)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInstruction.Size = New System.Drawing.Size(200, 30)
        Me.lblInstruction.TabIndex = 1849
        Me.lblInstruction.Text = "Official 1095-C IRS Instructions"
        '
        'IrsForm1095Cuc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.chkIsVoid)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.lblFormYear)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Name = "IrsForm1095Cuc"
        Me.Size = New System.Drawing.Size(769, 486)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel120.ResumeLayout(False)
        Me.Panel121.ResumeLayout(False)
        Me.Panel121.PerformLayout()
        Me.Panel122.ResumeLayout(False)
        Me.Panel123.ResumeLayout(False)
        Me.Panel124.ResumeLayout(False)
        Me.Panel124.PerformLayout()
        Me.Panel125.ResumeLayout(False)
        Me.Panel126.ResumeLayout(False)
        Me.Panel127.ResumeLayout(False)
        Me.Panel127.PerformLayout()
        Me.Panel128.ResumeLayout(False)
        Me.Panel129.ResumeLayout(False)
        Me.Panel130.ResumeLayout(False)
        Me.Panel130.PerformLayout()
        Me.Panel131.ResumeLayout(False)
        Me.Panel108.ResumeLayout(False)
        Me.Panel109.ResumeLayout(False)
        Me.Panel109.PerformLayout()
        Me.Panel110.ResumeLayout(False)
        Me.Panel111.ResumeLayout(False)
        Me.Panel112.ResumeLayout(False)
        Me.Panel112.PerformLayout()
        Me.Panel113.ResumeLayout(False)
        Me.Panel114.ResumeLayout(False)
        Me.Panel115.ResumeLayout(False)
        Me.Panel115.PerformLayout()
        Me.Panel116.ResumeLayout(False)
        Me.Panel117.ResumeLayout(False)
        Me.Panel118.ResumeLayout(False)
        Me.Panel118.PerformLayout()
        Me.Panel119.ResumeLayout(False)
        Me.Panel105.ResumeLayout(False)
        Me.Panel106.ResumeLayout(False)
        Me.Panel106.PerformLayout()
        Me.Panel107.ResumeLayout(False)
        Me.Panel102.ResumeLayout(False)
        Me.Panel103.ResumeLayout(False)
        Me.Panel103.PerformLayout()
        Me.Panel104.ResumeLayout(False)
        Me.Panel99.ResumeLayout(False)
        Me.Panel100.ResumeLayout(False)
        Me.Panel100.PerformLayout()
        Me.Panel101.ResumeLayout(False)
        Me.Panel98.ResumeLayout(False)
        Me.Panel97.ResumeLayout(False)
        Me.Panel97.PerformLayout()
        Me.Panel96.ResumeLayout(False)
        Me.Panel95.ResumeLayout(False)
        Me.Panel94.ResumeLayout(False)
        Me.Panel94.PerformLayout()
        Me.Panel93.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel84.ResumeLayout(False)
        Me.Panel84.PerformLayout()
        Me.Panel91.ResumeLayout(False)
        Me.Panel91.PerformLayout()
        Me.Panel92.ResumeLayout(False)
        Me.Panel92.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel205.ResumeLayout(False)
        Me.Panel205.PerformLayout()
        Me.Panel189.ResumeLayout(False)
        Me.Panel189.PerformLayout()
        Me.Panel173.ResumeLayout(False)
        Me.Panel173.PerformLayout()
        Me.Panel157.ResumeLayout(False)
        Me.Panel157.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel140.ResumeLayout(False)
        Me.Panel140.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel190.ResumeLayout(False)
        Me.Panel190.PerformLayout()
        Me.Panel191.ResumeLayout(False)
        Me.Panel191.PerformLayout()
        Me.Panel192.ResumeLayout(False)
        Me.Panel192.PerformLayout()
        Me.Panel193.ResumeLayout(False)
        Me.Panel193.PerformLayout()
        Me.Panel194.ResumeLayout(False)
        Me.Panel194.PerformLayout()
        Me.Panel195.ResumeLayout(False)
        Me.Panel195.PerformLayout()
        Me.Panel196.ResumeLayout(False)
        Me.Panel196.PerformLayout()
        Me.Panel197.ResumeLayout(False)
        Me.Panel197.PerformLayout()
        Me.Panel198.ResumeLayout(False)
        Me.Panel198.PerformLayout()
        Me.Panel199.ResumeLayout(False)
        Me.Panel199.PerformLayout()
        Me.Panel200.ResumeLayout(False)
        Me.Panel200.PerformLayout()
        Me.Panel201.ResumeLayout(False)
        Me.Panel201.PerformLayout()
        Me.Panel202.ResumeLayout(False)
        Me.Panel202.PerformLayout()
        Me.Panel203.ResumeLayout(False)
        Me.Panel203.PerformLayout()
        Me.Panel204.ResumeLayout(False)
        Me.Panel204.PerformLayout()
        Me.Panel174.ResumeLayout(False)
        Me.Panel174.PerformLayout()
        Me.Panel175.ResumeLayout(False)
        Me.Panel175.PerformLayout()
        Me.Panel176.ResumeLayout(False)
        Me.Panel176.PerformLayout()
        Me.Panel177.ResumeLayout(False)
        Me.Panel177.PerformLayout()
        Me.Panel178.ResumeLayout(False)
        Me.Panel178.PerformLayout()
        Me.Panel179.ResumeLayout(False)
        Me.Panel179.PerformLayout()
        Me.Panel180.ResumeLayout(False)
        Me.Panel180.PerformLayout()
        Me.Panel181.ResumeLayout(False)
        Me.Panel181.PerformLayout()
        Me.Panel182.ResumeLayout(False)
        Me.Panel182.PerformLayout()
        Me.Panel183.ResumeLayout(False)
        Me.Panel183.PerformLayout()
        Me.Panel184.ResumeLayout(False)
        Me.Panel184.PerformLayout()
        Me.Panel185.ResumeLayout(False)
        Me.Panel185.PerformLayout()
        Me.Panel186.ResumeLayout(False)
        Me.Panel186.PerformLayout()
        Me.Panel187.ResumeLayout(False)
        Me.Panel187.PerformLayout()
        Me.Panel188.ResumeLayout(False)
        Me.Panel188.PerformLayout()
        Me.Panel158.ResumeLayout(False)
        Me.Panel158.PerformLayout()
        Me.Panel159.ResumeLayout(False)
        Me.Panel159.PerformLayout()
        Me.Panel160.ResumeLayout(False)
        Me.Panel160.PerformLayout()
        Me.Panel161.ResumeLayout(False)
        Me.Panel161.PerformLayout()
        Me.Panel162.ResumeLayout(False)
        Me.Panel162.PerformLayout()
        Me.Panel163.ResumeLayout(False)
        Me.Panel163.PerformLayout()
        Me.Panel164.ResumeLayout(False)
        Me.Panel164.PerformLayout()
        Me.Panel165.ResumeLayout(False)
        Me.Panel165.PerformLayout()
        Me.Panel166.ResumeLayout(False)
        Me.Panel166.PerformLayout()
        Me.Panel167.ResumeLayout(False)
        Me.Panel167.PerformLayout()
        Me.Panel168.ResumeLayout(False)
        Me.Panel168.PerformLayout()
        Me.Panel169.ResumeLayout(False)
        Me.Panel169.PerformLayout()
        Me.Panel170.ResumeLayout(False)
        Me.Panel170.PerformLayout()
        Me.Panel171.ResumeLayout(False)
        Me.Panel171.PerformLayout()
        Me.Panel172.ResumeLayout(False)
        Me.Panel172.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel144.ResumeLayout(False)
        Me.Panel144.PerformLayout()
        Me.Panel145.ResumeLayout(False)
        Me.Panel145.PerformLayout()
        Me.Panel146.ResumeLayout(False)
        Me.Panel146.PerformLayout()
        Me.Panel147.ResumeLayout(False)
        Me.Panel147.PerformLayout()
        Me.Panel148.ResumeLayout(False)
        Me.Panel148.PerformLayout()
        Me.Panel149.ResumeLayout(False)
        Me.Panel149.PerformLayout()
        Me.Panel150.ResumeLayout(False)
        Me.Panel150.PerformLayout()
        Me.Panel151.ResumeLayout(False)
        Me.Panel151.PerformLayout()
        Me.Panel152.ResumeLayout(False)
        Me.Panel152.PerformLayout()
        Me.Panel153.ResumeLayout(False)
        Me.Panel153.PerformLayout()
        Me.Panel154.ResumeLayout(False)
        Me.Panel154.PerformLayout()
        Me.Panel155.ResumeLayout(False)
        Me.Panel155.PerformLayout()
        Me.Panel156.ResumeLayout(False)
        Me.Panel156.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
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
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel141.ResumeLayout(False)
        Me.Panel141.PerformLayout()
        Me.Panel142.ResumeLayout(False)
        Me.Panel142.PerformLayout()
        Me.Panel143.ResumeLayout(False)
        Me.Panel143.PerformLayout()
        Me.Panel136.ResumeLayout(False)
        Me.Panel136.PerformLayout()
        Me.Panel137.ResumeLayout(False)
        Me.Panel137.PerformLayout()
        Me.Panel138.ResumeLayout(False)
        Me.Panel138.PerformLayout()
        Me.Panel139.ResumeLayout(False)
        Me.Panel139.PerformLayout()
        Me.Panel134.ResumeLayout(False)
        Me.Panel134.PerformLayout()
        Me.Panel135.ResumeLayout(False)
        Me.Panel135.PerformLayout()
        Me.Panel133.ResumeLayout(False)
        Me.Panel133.PerformLayout()
        Me.Panel132.ResumeLayout(False)
        Me.Panel132.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel296.ResumeLayout(False)
        Me.Panel296.PerformLayout()
        Me.Panel312.ResumeLayout(False)
        Me.Panel312.PerformLayout()
        Me.Panel328.ResumeLayout(False)
        Me.Panel328.PerformLayout()
        Me.Panel344.ResumeLayout(False)
        Me.Panel344.PerformLayout()
        Me.Panel360.ResumeLayout(False)
        Me.Panel360.PerformLayout()
        Me.Panel376.ResumeLayout(False)
        Me.Panel376.PerformLayout()
        Me.Panel67.ResumeLayout(False)
        Me.Panel67.PerformLayout()
        Me.Panel83.ResumeLayout(False)
        Me.Panel83.PerformLayout()
        Me.Panel215.ResumeLayout(False)
        Me.Panel215.PerformLayout()
        Me.Panel231.ResumeLayout(False)
        Me.Panel231.PerformLayout()
        Me.Panel247.ResumeLayout(False)
        Me.Panel247.PerformLayout()
        Me.Panel280.ResumeLayout(False)
        Me.Panel280.PerformLayout()
        Me.Panel279.ResumeLayout(False)
        Me.Panel279.PerformLayout()
        Me.Panel281.ResumeLayout(False)
        Me.Panel281.PerformLayout()
        Me.Panel282.ResumeLayout(False)
        Me.Panel282.PerformLayout()
        Me.Panel283.ResumeLayout(False)
        Me.Panel283.PerformLayout()
        Me.Panel284.ResumeLayout(False)
        Me.Panel284.PerformLayout()
        Me.Panel285.ResumeLayout(False)
        Me.Panel285.PerformLayout()
        Me.Panel286.ResumeLayout(False)
        Me.Panel286.PerformLayout()
        Me.Panel287.ResumeLayout(False)
        Me.Panel287.PerformLayout()
        Me.Panel288.ResumeLayout(False)
        Me.Panel288.PerformLayout()
        Me.Panel289.ResumeLayout(False)
        Me.Panel289.PerformLayout()
        Me.Panel290.ResumeLayout(False)
        Me.Panel290.PerformLayout()
        Me.Panel291.ResumeLayout(False)
        Me.Panel291.PerformLayout()
        Me.Panel292.ResumeLayout(False)
        Me.Panel292.PerformLayout()
        Me.Panel293.ResumeLayout(False)
        Me.Panel293.PerformLayout()
        Me.Panel294.ResumeLayout(False)
        Me.Panel294.PerformLayout()
        Me.Panel295.ResumeLayout(False)
        Me.Panel295.PerformLayout()
        Me.Panel297.ResumeLayout(False)
        Me.Panel297.PerformLayout()
        Me.Panel298.ResumeLayout(False)
        Me.Panel298.PerformLayout()
        Me.Panel299.ResumeLayout(False)
        Me.Panel299.PerformLayout()
        Me.Panel300.ResumeLayout(False)
        Me.Panel300.PerformLayout()
        Me.Panel301.ResumeLayout(False)
        Me.Panel301.PerformLayout()
        Me.Panel302.ResumeLayout(False)
        Me.Panel302.PerformLayout()
        Me.Panel303.ResumeLayout(False)
        Me.Panel303.PerformLayout()
        Me.Panel304.ResumeLayout(False)
        Me.Panel304.PerformLayout()
        Me.Panel305.ResumeLayout(False)
        Me.Panel305.PerformLayout()
        Me.Panel306.ResumeLayout(False)
        Me.Panel306.PerformLayout()
        Me.Panel307.ResumeLayout(False)
        Me.Panel307.PerformLayout()
        Me.Panel308.ResumeLayout(False)
        Me.Panel308.PerformLayout()
        Me.Panel309.ResumeLayout(False)
        Me.Panel309.PerformLayout()
        Me.Panel310.ResumeLayout(False)
        Me.Panel310.PerformLayout()
        Me.Panel311.ResumeLayout(False)
        Me.Panel311.PerformLayout()
        Me.Panel313.ResumeLayout(False)
        Me.Panel313.PerformLayout()
        Me.Panel314.ResumeLayout(False)
        Me.Panel314.PerformLayout()
        Me.Panel315.ResumeLayout(False)
        Me.Panel315.PerformLayout()
        Me.Panel316.ResumeLayout(False)
        Me.Panel316.PerformLayout()
        Me.Panel317.ResumeLayout(False)
        Me.Panel317.PerformLayout()
        Me.Panel318.ResumeLayout(False)
        Me.Panel318.PerformLayout()
        Me.Panel319.ResumeLayout(False)
        Me.Panel319.PerformLayout()
        Me.Panel320.ResumeLayout(False)
        Me.Panel320.PerformLayout()
        Me.Panel321.ResumeLayout(False)
        Me.Panel321.PerformLayout()
        Me.Panel322.ResumeLayout(False)
        Me.Panel322.PerformLayout()
        Me.Panel323.ResumeLayout(False)
        Me.Panel323.PerformLayout()
        Me.Panel324.ResumeLayout(False)
        Me.Panel324.PerformLayout()
        Me.Panel325.ResumeLayout(False)
        Me.Panel325.PerformLayout()
        Me.Panel326.ResumeLayout(False)
        Me.Panel326.PerformLayout()
        Me.Panel327.ResumeLayout(False)
        Me.Panel327.PerformLayout()
        Me.Panel329.ResumeLayout(False)
        Me.Panel329.PerformLayout()
        Me.Panel330.ResumeLayout(False)
        Me.Panel330.PerformLayout()
        Me.Panel331.ResumeLayout(False)
        Me.Panel331.PerformLayout()
        Me.Panel332.ResumeLayout(False)
        Me.Panel332.PerformLayout()
        Me.Panel333.ResumeLayout(False)
        Me.Panel333.PerformLayout()
        Me.Panel334.ResumeLayout(False)
        Me.Panel334.PerformLayout()
        Me.Panel335.ResumeLayout(False)
        Me.Panel335.PerformLayout()
        Me.Panel336.ResumeLayout(False)
        Me.Panel336.PerformLayout()
        Me.Panel337.ResumeLayout(False)
        Me.Panel337.PerformLayout()
        Me.Panel338.ResumeLayout(False)
        Me.Panel338.PerformLayout()
        Me.Panel339.ResumeLayout(False)
        Me.Panel339.PerformLayout()
        Me.Panel340.ResumeLayout(False)
        Me.Panel340.PerformLayout()
        Me.Panel341.ResumeLayout(False)
        Me.Panel341.PerformLayout()
        Me.Panel342.ResumeLayout(False)
        Me.Panel342.PerformLayout()
        Me.Panel343.ResumeLayout(False)
        Me.Panel343.PerformLayout()
        Me.Panel345.ResumeLayout(False)
        Me.Panel345.PerformLayout()
        Me.Panel346.ResumeLayout(False)
        Me.Panel346.PerformLayout()
        Me.Panel347.ResumeLayout(False)
        Me.Panel347.PerformLayout()
        Me.Panel348.ResumeLayout(False)
        Me.Panel348.PerformLayout()
        Me.Panel349.ResumeLayout(False)
        Me.Panel349.PerformLayout()
        Me.Panel350.ResumeLayout(False)
        Me.Panel350.PerformLayout()
        Me.Panel351.ResumeLayout(False)
        Me.Panel351.PerformLayout()
        Me.Panel352.ResumeLayout(False)
        Me.Panel352.PerformLayout()
        Me.Panel353.ResumeLayout(False)
        Me.Panel353.PerformLayout()
        Me.Panel354.ResumeLayout(False)
        Me.Panel354.PerformLayout()
        Me.Panel355.ResumeLayout(False)
        Me.Panel355.PerformLayout()
        Me.Panel356.ResumeLayout(False)
        Me.Panel356.PerformLayout()
        Me.Panel357.ResumeLayout(False)
        Me.Panel357.PerformLayout()
        Me.Panel358.ResumeLayout(False)
        Me.Panel358.PerformLayout()
        Me.Panel359.ResumeLayout(False)
        Me.Panel359.PerformLayout()
        Me.Panel361.ResumeLayout(False)
        Me.Panel361.PerformLayout()
        Me.Panel362.ResumeLayout(False)
        Me.Panel362.PerformLayout()
        Me.Panel363.ResumeLayout(False)
        Me.Panel363.PerformLayout()
        Me.Panel364.ResumeLayout(False)
        Me.Panel364.PerformLayout()
        Me.Panel365.ResumeLayout(False)
        Me.Panel365.PerformLayout()
        Me.Panel366.ResumeLayout(False)
        Me.Panel366.PerformLayout()
        Me.Panel367.ResumeLayout(False)
        Me.Panel367.PerformLayout()
        Me.Panel368.ResumeLayout(False)
        Me.Panel368.PerformLayout()
        Me.Panel369.ResumeLayout(False)
        Me.Panel369.PerformLayout()
        Me.Panel370.ResumeLayout(False)
        Me.Panel370.PerformLayout()
        Me.Panel371.ResumeLayout(False)
        Me.Panel371.PerformLayout()
        Me.Panel372.ResumeLayout(False)
        Me.Panel372.PerformLayout()
        Me.Panel373.ResumeLayout(False)
        Me.Panel373.PerformLayout()
        Me.Panel374.ResumeLayout(False)
        Me.Panel374.PerformLayout()
        Me.Panel375.ResumeLayout(False)
        Me.Panel375.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        Me.Panel68.ResumeLayout(False)
        Me.Panel68.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        Me.Panel71.ResumeLayout(False)
        Me.Panel71.PerformLayout()
        Me.Panel72.ResumeLayout(False)
        Me.Panel72.PerformLayout()
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        Me.Panel77.ResumeLayout(False)
        Me.Panel77.PerformLayout()
        Me.Panel78.ResumeLayout(False)
        Me.Panel78.PerformLayout()
        Me.Panel79.ResumeLayout(False)
        Me.Panel79.PerformLayout()
        Me.Panel80.ResumeLayout(False)
        Me.Panel80.PerformLayout()
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        Me.Panel82.ResumeLayout(False)
        Me.Panel82.PerformLayout()
        Me.Panel85.ResumeLayout(False)
        Me.Panel85.PerformLayout()
        Me.Panel86.ResumeLayout(False)
        Me.Panel86.PerformLayout()
        Me.Panel87.ResumeLayout(False)
        Me.Panel87.PerformLayout()
        Me.Panel88.ResumeLayout(False)
        Me.Panel88.PerformLayout()
        Me.Panel89.ResumeLayout(False)
        Me.Panel89.PerformLayout()
        Me.Panel90.ResumeLayout(False)
        Me.Panel90.PerformLayout()
        Me.Panel206.ResumeLayout(False)
        Me.Panel206.PerformLayout()
        Me.Panel207.ResumeLayout(False)
        Me.Panel207.PerformLayout()
        Me.Panel208.ResumeLayout(False)
        Me.Panel208.PerformLayout()
        Me.Panel209.ResumeLayout(False)
        Me.Panel209.PerformLayout()
        Me.Panel210.ResumeLayout(False)
        Me.Panel210.PerformLayout()
        Me.Panel211.ResumeLayout(False)
        Me.Panel211.PerformLayout()
        Me.Panel212.ResumeLayout(False)
        Me.Panel212.PerformLayout()
        Me.Panel213.ResumeLayout(False)
        Me.Panel213.PerformLayout()
        Me.Panel214.ResumeLayout(False)
        Me.Panel214.PerformLayout()
        Me.Panel216.ResumeLayout(False)
        Me.Panel216.PerformLayout()
        Me.Panel217.ResumeLayout(False)
        Me.Panel217.PerformLayout()
        Me.Panel218.ResumeLayout(False)
        Me.Panel218.PerformLayout()
        Me.Panel219.ResumeLayout(False)
        Me.Panel219.PerformLayout()
        Me.Panel220.ResumeLayout(False)
        Me.Panel220.PerformLayout()
        Me.Panel221.ResumeLayout(False)
        Me.Panel221.PerformLayout()
        Me.Panel222.ResumeLayout(False)
        Me.Panel222.PerformLayout()
        Me.Panel223.ResumeLayout(False)
        Me.Panel223.PerformLayout()
        Me.Panel224.ResumeLayout(False)
        Me.Panel224.PerformLayout()
        Me.Panel225.ResumeLayout(False)
        Me.Panel225.PerformLayout()
        Me.Panel226.ResumeLayout(False)
        Me.Panel226.PerformLayout()
        Me.Panel227.ResumeLayout(False)
        Me.Panel227.PerformLayout()
        Me.Panel228.ResumeLayout(False)
        Me.Panel228.PerformLayout()
        Me.Panel229.ResumeLayout(False)
        Me.Panel229.PerformLayout()
        Me.Panel230.ResumeLayout(False)
        Me.Panel230.PerformLayout()
        Me.Panel232.ResumeLayout(False)
        Me.Panel232.PerformLayout()
        Me.Panel233.ResumeLayout(False)
        Me.Panel233.PerformLayout()
        Me.Panel234.ResumeLayout(False)
        Me.Panel234.PerformLayout()
        Me.Panel235.ResumeLayout(False)
        Me.Panel235.PerformLayout()
        Me.Panel236.ResumeLayout(False)
        Me.Panel236.PerformLayout()
        Me.Panel237.ResumeLayout(False)
        Me.Panel237.PerformLayout()
        Me.Panel238.ResumeLayout(False)
        Me.Panel238.PerformLayout()
        Me.Panel239.ResumeLayout(False)
        Me.Panel239.PerformLayout()
        Me.Panel240.ResumeLayout(False)
        Me.Panel240.PerformLayout()
        Me.Panel241.ResumeLayout(False)
        Me.Panel241.PerformLayout()
        Me.Panel242.ResumeLayout(False)
        Me.Panel242.PerformLayout()
        Me.Panel243.ResumeLayout(False)
        Me.Panel243.PerformLayout()
        Me.Panel244.ResumeLayout(False)
        Me.Panel244.PerformLayout()
        Me.Panel245.ResumeLayout(False)
        Me.Panel245.PerformLayout()
        Me.Panel246.ResumeLayout(False)
        Me.Panel246.PerformLayout()
        Me.Panel248.ResumeLayout(False)
        Me.Panel248.PerformLayout()
        Me.Panel249.ResumeLayout(False)
        Me.Panel249.PerformLayout()
        Me.Panel250.ResumeLayout(False)
        Me.Panel250.PerformLayout()
        Me.Panel251.ResumeLayout(False)
        Me.Panel251.PerformLayout()
        Me.Panel252.ResumeLayout(False)
        Me.Panel252.PerformLayout()
        Me.Panel253.ResumeLayout(False)
        Me.Panel253.PerformLayout()
        Me.Panel254.ResumeLayout(False)
        Me.Panel254.PerformLayout()
        Me.Panel255.ResumeLayout(False)
        Me.Panel255.PerformLayout()
        Me.Panel256.ResumeLayout(False)
        Me.Panel256.PerformLayout()
        Me.Panel257.ResumeLayout(False)
        Me.Panel257.PerformLayout()
        Me.Panel258.ResumeLayout(False)
        Me.Panel258.PerformLayout()
        Me.Panel259.ResumeLayout(False)
        Me.Panel259.PerformLayout()
        Me.Panel260.ResumeLayout(False)
        Me.Panel260.PerformLayout()
        Me.Panel261.ResumeLayout(False)
        Me.Panel261.PerformLayout()
        Me.Panel262.ResumeLayout(False)
        Me.Panel262.PerformLayout()
        Me.Panel263.ResumeLayout(False)
        Me.Panel263.PerformLayout()
        Me.Panel264.ResumeLayout(False)
        Me.Panel264.PerformLayout()
        Me.Panel265.ResumeLayout(False)
        Me.Panel265.PerformLayout()
        Me.Panel266.ResumeLayout(False)
        Me.Panel266.PerformLayout()
        Me.Panel267.ResumeLayout(False)
        Me.Panel267.PerformLayout()
        Me.Panel268.ResumeLayout(False)
        Me.Panel268.PerformLayout()
        Me.Panel269.ResumeLayout(False)
        Me.Panel269.PerformLayout()
        Me.Panel270.ResumeLayout(False)
        Me.Panel270.PerformLayout()
        Me.Panel271.ResumeLayout(False)
        Me.Panel271.PerformLayout()
        Me.Panel272.ResumeLayout(False)
        Me.Panel272.PerformLayout()
        Me.Panel273.ResumeLayout(False)
        Me.Panel273.PerformLayout()
        Me.Panel274.ResumeLayout(False)
        Me.Panel275.ResumeLayout(False)
        Me.Panel276.ResumeLayout(False)
        Me.Panel276.PerformLayout()
        Me.Panel277.ResumeLayout(False)
        Me.Panel278.ResumeLayout(False)
        Me.Panel278.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub 'InitializeComponentPart9

End Class
