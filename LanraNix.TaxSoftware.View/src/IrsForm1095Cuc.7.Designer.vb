Partial Class IrsForm1095Cuc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Me.chkIs28Dec.AutoSize = True
        Me.chkIs28Dec.Enabled = False
        Me.chkIs28Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Dec.Name = "chkIs28Dec"
        Me.chkIs28Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Dec.TabIndex = 483
        Me.chkIs28Dec.TabStop = False
        Me.chkIs28Dec.UseVisualStyleBackColor = True
        Me.Panel57.BackColor = System.Drawing.Color.Transparent
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Controls.Add(Me.chkIs28July)
        Me.Panel57.Location = New System.Drawing.Point(553, 200)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(33, 26)
        Me.Panel57.TabIndex = 227
        Me.chkIs28July.AutoSize = True
        Me.chkIs28July.Enabled = False
        Me.chkIs28July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28July.Name = "chkIs28July"
        Me.chkIs28July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28July.TabIndex = 483
        Me.chkIs28July.TabStop = False
        Me.chkIs28July.UseVisualStyleBackColor = True
        Me.Panel58.BackColor = System.Drawing.Color.Transparent
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Controls.Add(Me.chkIs28May)
        Me.Panel58.Location = New System.Drawing.Point(490, 200)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(33, 26)
        Me.Panel58.TabIndex = 225
        Me.chkIs28May.AutoSize = True
        Me.chkIs28May.Enabled = False
        Me.chkIs28May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28May.Name = "chkIs28May"
        Me.chkIs28May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28May.TabIndex = 483
        Me.chkIs28May.TabStop = False
        Me.chkIs28May.UseVisualStyleBackColor = True
        Me.Panel59.BackColor = System.Drawing.Color.Transparent
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Controls.Add(Me.chkIs28April)
        Me.Panel59.Location = New System.Drawing.Point(459, 200)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(33, 26)
        Me.Panel59.TabIndex = 224
        Me.chkIs28April.AutoSize = True
        Me.chkIs28April.Enabled = False
        Me.chkIs28April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28April.Name = "chkIs28April"
        Me.chkIs28April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28April.TabIndex = 483
        Me.chkIs28April.TabStop = False
        Me.chkIs28April.UseVisualStyleBackColor = True
        Me.Panel60.BackColor = System.Drawing.Color.Transparent
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Controls.Add(Me.chkIs28Mar)
        Me.Panel60.Location = New System.Drawing.Point(428, 200)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(33, 26)
        Me.Panel60.TabIndex = 223
        Me.chkIs28Mar.AutoSize = True
        Me.chkIs28Mar.Enabled = False
        Me.chkIs28Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Mar.Name = "chkIs28Mar"
        Me.chkIs28Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Mar.TabIndex = 483
        Me.chkIs28Mar.TabStop = False
        Me.chkIs28Mar.UseVisualStyleBackColor = True
        Me.Panel61.BackColor = System.Drawing.Color.Transparent
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Controls.Add(Me.chkIs28Feb)
        Me.Panel61.Location = New System.Drawing.Point(397, 200)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(33, 26)
        Me.Panel61.TabIndex = 222
        Me.chkIs28Feb.AutoSize = True
        Me.chkIs28Feb.Enabled = False
        Me.chkIs28Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Feb.Name = "chkIs28Feb"
        Me.chkIs28Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Feb.TabIndex = 483
        Me.chkIs28Feb.TabStop = False
        Me.chkIs28Feb.UseVisualStyleBackColor = True
        Me.Panel62.BackColor = System.Drawing.Color.Transparent
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Controls.Add(Me.chkIs28June)
        Me.Panel62.Location = New System.Drawing.Point(521, 200)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(33, 26)
        Me.Panel62.TabIndex = 226
        Me.chkIs28June.AutoSize = True
        Me.chkIs28June.Enabled = False
        Me.chkIs28June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28June.Name = "chkIs28June"
        Me.chkIs28June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28June.TabIndex = 483
        Me.chkIs28June.TabStop = False
        Me.chkIs28June.UseVisualStyleBackColor = True
        Me.Panel63.BackColor = System.Drawing.Color.Transparent
        Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel63.Controls.Add(Me.chkIs28Jan)
        Me.Panel63.Location = New System.Drawing.Point(365, 200)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(33, 26)
        Me.Panel63.TabIndex = 221
        Me.chkIs28Jan.AutoSize = True
        Me.chkIs28Jan.Enabled = False
        Me.chkIs28Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Jan.Name = "chkIs28Jan"
        Me.chkIs28Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Jan.TabIndex = 483
        Me.chkIs28Jan.TabStop = False
        Me.chkIs28Jan.UseVisualStyleBackColor = True
        Me.Panel64.BackColor = System.Drawing.Color.Transparent
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Controls.Add(Me.chkIs28AllMonths)
        Me.Panel64.Location = New System.Drawing.Point(322, 200)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(45, 26)
        Me.Panel64.TabIndex = 220
        Me.chkIs28AllMonths.AutoSize = True
        Me.chkIs28AllMonths.Enabled = False
        Me.chkIs28AllMonths.Location = New System.Drawing.Point(15, 5)
        Me.chkIs28AllMonths.Name = "chkIs28AllMonths"
        Me.chkIs28AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28AllMonths.TabIndex = 3
        Me.chkIs28AllMonths.UseVisualStyleBackColor = True
        Me.Panel65.BackColor = System.Drawing.Color.Transparent
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Controls.Add(Me.DtpL28_Dob)
        Me.Panel65.Location = New System.Drawing.Point(253, 200)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(71, 26)
        Me.Panel65.TabIndex = 219
        Me.DtpL28_Dob.AcceptsReturn = True
        Me.DtpL28_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL28_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL28_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL28_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL28_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL28_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL28_Dob.MaxLength = 10
        Me.DtpL28_Dob.Name = "DtpL28_Dob"
        Me.DtpL28_Dob.ReadOnly = True
        Me.DtpL28_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL28_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL28_Dob.TabIndex = 2
        Me.DtpL28_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel66.BackColor = System.Drawing.Color.Transparent
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Controls.Add(Me.txtL28_TIN)
        Me.Panel66.Location = New System.Drawing.Point(183, 200)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(72, 26)
        Me.Panel66.TabIndex = 218
        Me.txtL28_TIN.AcceptsReturn = True
        Me.txtL28_TIN.BackColor = System.Drawing.Color.White
        Me.txtL28_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL28_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL28_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL28_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL28_TIN.Location = New System.Drawing.Point(2, 5)
        Me.txtL28_TIN.MaxLength = 11
        Me.txtL28_TIN.Name = "txtL28_TIN"
        Me.txtL28_TIN.ReadOnly = True
        Me.txtL28_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL28_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL28_TIN.TabIndex = 1
        Me.txtL28_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel68.BackColor = System.Drawing.Color.Transparent
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Controls.Add(Me.chkIs27Nov)
        Me.Panel68.Location = New System.Drawing.Point(677, 175)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(33, 26)
        Me.Panel68.TabIndex = 215
        '
        'chkIs27Nov
        '
        Me.chkIs27Nov.AutoSize = True
        Me.chkIs27Nov.Enabled = False
        Me.chkIs27Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27Nov.Name = "chkIs27Nov"
        Me.chkIs27Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Nov.TabIndex = 483
        Me.chkIs27Nov.TabStop = False
        Me.chkIs27Nov.UseVisualStyleBackColor = True
        Me.Panel69.BackColor = System.Drawing.Color.Transparent
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Controls.Add(Me.chkIs27Oct)
        Me.Panel69.Location = New System.Drawing.Point(646, 175)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(33, 26)
        Me.Panel69.TabIndex = 214
        '
        'chkIs27Oct
        '
        Me.chkIs27Oct.AutoSize = True
        Me.chkIs27Oct.Enabled = False
        Me.chkIs27Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27Oct.Name = "chkIs27Oct"
        Me.chkIs27Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Oct.TabIndex = 483
        Me.chkIs27Oct.TabStop = False
        Me.chkIs27Oct.UseVisualStyleBackColor = True
        Me.Panel70.BackColor = System.Drawing.Color.Transparent
        Me.Panel70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel70.Controls.Add(Me.chkIs27Sep)
        Me.Panel70.Location = New System.Drawing.Point(615, 175)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(33, 26)
        Me.Panel70.TabIndex = 213
        '
        'chkIs27Sep
        '
        Me.chkIs27Sep.AutoSize = True
        Me.chkIs27Sep.Enabled = False
        Me.chkIs27Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27Sep.Name = "chkIs27Sep"
        Me.chkIs27Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Sep.TabIndex = 483
        Me.chkIs27Sep.TabStop = False
        Me.chkIs27Sep.UseVisualStyleBackColor = True
        Me.Panel71.BackColor = System.Drawing.Color.Transparent
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel71.Controls.Add(Me.chkIs27Aug)
        Me.Panel71.Location = New System.Drawing.Point(584, 175)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(33, 26)
        Me.Panel71.TabIndex = 212
        '
        'chkIs27Aug
        '
        Me.chkIs27Aug.AutoSize = True
        Me.chkIs27Aug.Enabled = False
        Me.chkIs27Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27Aug.Name = "chkIs27Aug"
        Me.chkIs27Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Aug.TabIndex = 483
        Me.chkIs27Aug.TabStop = False
        Me.chkIs27Aug.UseVisualStyleBackColor = True
        Me.Panel72.BackColor = System.Drawing.Color.Transparent
        Me.Panel72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel72.Controls.Add(Me.chkIs27Dec)
        Me.Panel72.Location = New System.Drawing.Point(708, 175)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(33, 26)
        Me.Panel72.TabIndex = 216
        '
        'chkIs27Dec
        '
        Me.chkIs27Dec.AutoSize = True
        Me.chkIs27Dec.Enabled = False
        Me.chkIs27Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27Dec.Name = "chkIs27Dec"
        Me.chkIs27Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Dec.TabIndex = 483
        Me.chkIs27Dec.TabStop = False
        Me.chkIs27Dec.UseVisualStyleBackColor = True
        Me.Panel73.BackColor = System.Drawing.Color.Transparent
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel73.Controls.Add(Me.chkIs27July)
        Me.Panel73.Location = New System.Drawing.Point(553, 175)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(33, 26)
        Me.Panel73.TabIndex = 211
        '
        'chkIs27July
        '
        Me.chkIs27July.AutoSize = True
        Me.chkIs27July.Enabled = False
        Me.chkIs27July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27July.Name = "chkIs27July"
        Me.chkIs27July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27July.TabIndex = 483
        Me.chkIs27July.TabStop = False
        Me.chkIs27July.UseVisualStyleBackColor = True
        Me.Panel74.BackColor = System.Drawing.Color.Transparent
        Me.Panel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel74.Controls.Add(Me.chkIs27May)
        Me.Panel74.Location = New System.Drawing.Point(490, 175)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(33, 26)
        Me.Panel74.TabIndex = 209
        '
        'chkIs27May
        '
        Me.chkIs27May.AutoSize = True
        Me.chkIs27May.Enabled = False
        Me.chkIs27May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27May.Name = "chkIs27May"
        Me.chkIs27May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27May.TabIndex = 483
        Me.chkIs27May.TabStop = False
        Me.chkIs27May.UseVisualStyleBackColor = True
        Me.Panel75.BackColor = System.Drawing.Color.Transparent
        Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel75.Controls.Add(Me.chkIs27April)
        Me.Panel75.Location = New System.Drawing.Point(459, 175)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(33, 26)
        Me.Panel75.TabIndex = 208
        '
        'chkIs27April
        '
        Me.chkIs27April.AutoSize = True
        Me.chkIs27April.Enabled = False
        Me.chkIs27April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27April.Name = "chkIs27April"
        Me.chkIs27April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27April.TabIndex = 483
        Me.chkIs27April.TabStop = False
        Me.chkIs27April.UseVisualStyleBackColor = True
        Me.Panel76.BackColor = System.Drawing.Color.Transparent
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Controls.Add(Me.chkIs27Mar)
        Me.Panel76.Location = New System.Drawing.Point(428, 175)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(33, 26)
        Me.Panel76.TabIndex = 207
        '
        'chkIs27Mar
        '
        Me.chkIs27Mar.AutoSize = True
        Me.chkIs27Mar.Enabled = False
        Me.chkIs27Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27Mar.Name = "chkIs27Mar"
        Me.chkIs27Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Mar.TabIndex = 483
        Me.chkIs27Mar.TabStop = False
        Me.chkIs27Mar.UseVisualStyleBackColor = True
        Me.Panel77.BackColor = System.Drawing.Color.Transparent
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel77.Controls.Add(Me.chkIs27Feb)
        Me.Panel77.Location = New System.Drawing.Point(397, 175)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(33, 26)
        Me.Panel77.TabIndex = 206
        '
        'chkIs27Feb
        '
        Me.chkIs27Feb.AutoSize = True
        Me.chkIs27Feb.Enabled = False
        Me.chkIs27Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27Feb.Name = "chkIs27Feb"
        Me.chkIs27Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Feb.TabIndex = 483
        Me.chkIs27Feb.TabStop = False
        Me.chkIs27Feb.UseVisualStyleBackColor = True
        Me.Panel78.BackColor = System.Drawing.Color.Transparent
        Me.Panel78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel78.Controls.Add(Me.chkIs27June)
        Me.Panel78.Location = New System.Drawing.Point(521, 175)
        Me.Panel78.Name = "Panel78"
        Me.Panel78.Size = New System.Drawing.Size(33, 26)
        Me.Panel78.TabIndex = 210
        '
        'chkIs27June
        '
        Me.chkIs27June.AutoSize = True
        Me.chkIs27June.Enabled = False
        Me.chkIs27June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27June.Name = "chkIs27June"
        Me.chkIs27June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27June.TabIndex = 483
        Me.chkIs27June.TabStop = False
        Me.chkIs27June.UseVisualStyleBackColor = True
        Me.Panel79.BackColor = System.Drawing.Color.Transparent
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Controls.Add(Me.chkIs27Jan)
        Me.Panel79.Location = New System.Drawing.Point(365, 175)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(33, 26)
        Me.Panel79.TabIndex = 205
        '
        'chkIs27Jan
        '
        Me.chkIs27Jan.AutoSize = True
        Me.chkIs27Jan.Enabled = False
        Me.chkIs27Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs27Jan.Name = "chkIs27Jan"
        Me.chkIs27Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Jan.TabIndex = 483
        Me.chkIs27Jan.TabStop = False
        Me.chkIs27Jan.UseVisualStyleBackColor = True
        Me.Panel80.BackColor = System.Drawing.Color.Transparent
        Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel80.Controls.Add(Me.chkIs27AllMonths)
        Me.Panel80.Location = New System.Drawing.Point(322, 175)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(45, 26)
        Me.Panel80.TabIndex = 204
        '
        'chkIs27AllMonths
        '
        Me.chkIs27AllMonths.AutoSize = True
        Me.chkIs27AllMonths.Enabled = False
        Me.chkIs27AllMonths.Location = New System.Drawing.Point(15, 5)
        Me.chkIs27AllMonths.Name = "chkIs27AllMonths"
        Me.chkIs27AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27AllMonths.TabIndex = 3
        Me.chkIs27AllMonths.UseVisualStyleBackColor = True
        Me.Panel81.BackColor = System.Drawing.Color.Transparent
        Me.Panel81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel81.Controls.Add(Me.DtpL27_Dob)
        Me.Panel81.Location = New System.Drawing.Point(253, 175)
        Me.Panel81.Name = "Panel81"
        Me.Panel81.Size = New System.Drawing.Size(71, 26)
        Me.Panel81.TabIndex = 203
        '
        'DtpL27_Dob
        '
        Me.DtpL27_Dob.AcceptsReturn = True
        Me.DtpL27_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL27_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL27_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL27_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL27_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL27_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL27_Dob.MaxLength = 10
        Me.DtpL27_Dob.Name = "DtpL27_Dob"
        Me.DtpL27_Dob.ReadOnly = True
        Me.DtpL27_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL27_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL27_Dob.TabIndex = 2
        Me.DtpL27_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel82.BackColor = System.Drawing.Color.Transparent
        Me.Panel82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel82.Controls.Add(Me.txtL27_TIN)
        Me.Panel82.Location = New System.Drawing.Point(183, 175)
        Me.Panel82.Name = "Panel82"
        Me.Panel82.Size = New System.Drawing.Size(72, 26)
        Me.Panel82.TabIndex = 202
        '
        'txtL27_TIN
        '
        Me.txtL27_TIN.AcceptsReturn = True
        Me.txtL27_TIN.BackColor = System.Drawing.Color.White
        Me.txtL27_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL27_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL27_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL27_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL27_TIN.Location = New System.Drawing.Point(2, 5)
        Me.txtL27_TIN.MaxLength = 11
        Me.txtL27_TIN.Name = "txtL27_TIN"
        Me.txtL27_TIN.ReadOnly = True
        Me.txtL27_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL27_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL27_TIN.TabIndex = 1
        Me.txtL27_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel85.BackColor = System.Drawing.Color.Transparent
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel85.Controls.Add(Me.chkIs26Nov)
        Me.Panel85.Location = New System.Drawing.Point(677, 150)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(33, 26)
        Me.Panel85.TabIndex = 199
        '
        'chkIs26Nov
        '
        Me.chkIs26Nov.AutoSize = True
        Me.chkIs26Nov.Enabled = False
        Me.chkIs26Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs26Nov.Name = "chkIs26Nov"
        Me.chkIs26Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Nov.TabIndex = 483
        Me.chkIs26Nov.TabStop = False
        Me.chkIs26Nov.UseVisualStyleBackColor = True
        Me.Panel86.BackColor = System.Drawing.Color.Transparent
        Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel86.Controls.Add(Me.chkIs26Oct)
        Me.Panel86.Location = New System.Drawing.Point(646, 150)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(33, 26)
        Me.Panel86.TabIndex = 198
        '
        'chkIs26Oct
        '
        Me.chkIs26Oct.AutoSize = True
        Me.chkIs26Oct.Enabled = False
        Me.chkIs26Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs26Oct.Name = "chkIs26Oct"
        Me.chkIs26Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Oct.TabIndex = 483
        Me.chkIs26Oct.TabStop = False
        Me.chkIs26Oct.UseVisualStyleBackColor = True
        Me.Panel87.BackColor = System.Drawing.Color.Transparent
        Me.Panel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel87.Controls.Add(Me.chkIs26Sep)
        Me.Panel87.Location = New System.Drawing.Point(615, 150)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(33, 26)
        Me.Panel87.TabIndex = 197
        '
        'chkIs26Sep
        '
        Me.chkIs26Sep.AutoSize = True
        Me.chkIs26Sep.Enabled = False
        Me.chkIs26Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs26Sep.Name = "chkIs26Sep"
        Me.chkIs26Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Sep.TabIndex = 483
        Me.chkIs26Sep.TabStop = False
        Me.chkIs26Sep.UseVisualStyleBackColor = True
        Me.Panel88.BackColor = System.Drawing.Color.Transparent
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel88.Controls.Add(Me.chkIs26Aug)
        Me.Panel88.Location = New System.Drawing.Point(584, 150)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(33, 26)
        Me.Panel88.TabIndex = 196
        '
        'chkIs26Aug
        '
        Me.chkIs26Aug.AutoSize = True
        Me.chkIs26Aug.Enabled = False
        Me.chkIs26Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs26Aug.Name = "chkIs26Aug"
        Me.chkIs26Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Aug.TabIndex = 483
        Me.chkIs26Aug.TabStop = False
        Me.chkIs26Aug.UseVisualStyleBackColor = True
        Me.Panel89.BackColor = System.Drawing.Color.Transparent
        Me.Panel89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel89.Controls.Add(Me.chkIs26Dec)
        Me.Panel89.Location = New System.Drawing.Point(708, 150)
        Me.Panel89.Name = "Panel89"
        Me.Panel89.Size = New System.Drawing.Size(33, 26)
        Me.Panel89.TabIndex = 200
        '
        'chkIs26Dec
        '
        Me.chkIs26Dec.AutoSize = True
        Me.chkIs26Dec.Enabled = False
        Me.chkIs26Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs26Dec.Name = "chkIs26Dec"
        Me.chkIs26Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Dec.TabIndex = 483
        Me.chkIs26Dec.TabStop = False
        Me.chkIs26Dec.UseVisualStyleBackColor = True
        Me.Panel90.BackColor = System.Drawing.Color.Transparent
        Me.Panel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel90.Controls.Add(Me.chkIs26July)
        Me.Panel90.Location = New System.Drawing.Point(553, 150)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(33, 26)
        Me.Panel90.TabIndex = 195
        '
        'chkIs26July
        '
        Me.chkIs26July.AutoSize = True
        Me.chkIs26July.Enabled = False
        Me.chkIs26July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs26July.Name = "chkIs26July"
        Me.chkIs26July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26July.TabIndex = 483
        Me.chkIs26July.TabStop = False
        Me.chkIs26July.UseVisualStyleBackColor = True
        Me.Panel206.BackColor = System.Drawing.Color.Transparent
        Me.Panel206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel206.Controls.Add(Me.chkIs26May)
        Me.Panel206.Location = New System.Drawing.Point(490, 150)
        Me.Panel206.Name = "Panel206"
        Me.Panel206.Size = New System.Drawing.Size(33, 26)
        Me.Panel206.TabIndex = 193
        '
        'chkIs26May
        '
        Me.chkIs26May.AutoSize = True
        Me.chkIs26May.Enabled = False
        Me.chkIs26May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs26May.Name = "chkIs26May"
        Me.chkIs26May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26May.TabIndex = 483
        Me.chkIs26May.TabStop = False
        Me.chkIs26May.UseVisualStyleBackColor = True
        Me.Panel207.BackColor = System.Drawing.Color.Transparent
        Me.Panel207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel207.Controls.Add(Me.chkIs26April)
        Me.Panel207.Location = New System.Drawing.Point(459, 150)
        Me.Panel207.Name = "Panel207"
        Me.Panel207.Size = New System.Drawing.Size(33, 26)
        Me.Panel207.TabIndex = 192
        '
        'chkIs26April
        '
        Me.chkIs26April.AutoSize = True
        Me.chkIs26April.Enabled = False
        Me.chkIs26April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs26April.Name = "chkIs26April"
        Me.chkIs26April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26April.TabIndex = 483
        Me.chkIs26April.TabStop = False
        Me.chkIs26April.UseVisualStyleBackColor = True
        Me.Panel208.BackColor = System.Drawing.Color.Transparent
        Me.Panel208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel208.Controls.Add(Me.chkIs26Mar)
        Me.Panel208.Location = New System.Drawing.Point(428, 150)
        Me.Panel208.Name = "Panel208"
        Me.Panel208.Size = New System.Drawing.Size(33, 26)
        Me.Panel208.TabIndex = 191
        '
        'chkIs26Mar
        '
        Me.chkIs26Mar.AutoSize = True
        Me.chkIs26Mar.Enabled = False
        Me.chkIs26Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs26Mar.Name = "chkIs26Mar"
        Me.chkIs26Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Mar.TabIndex = 483
        Me.chkIs26Mar.TabStop = False
        Me.chkIs26Mar.UseVisualStyleBackColor = True
        Me.Panel209.BackColor = System.Drawing.Color.Transparent
        Me.Panel209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel209.Controls.Add(Me.chkIs26Feb)
        Me.Panel209.Location = New System.Drawing.Point(397, 150)
        Me.Panel209.Name = "Panel209"
        Me.Panel209.Size = New System.Drawing.Size(33, 26)
        Me.Panel209.TabIndex = 190
        '
        'chkIs26Feb
        '
        Me.chkIs26Feb.AutoSize = True
        Me.chkIs26Feb.Enabled = False
        Me.chkIs26Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs26Feb.Name = "chkIs26Feb"
        Me.chkIs26Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Feb.TabIndex = 483
        Me.chkIs26Feb.TabStop = False
        Me.chkIs26Feb.UseVisualStyleBackColor = True
        Me.Panel210.BackColor = System.Drawing.Color.Transparent
        Me.Panel210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel210.Controls.Add(Me.chkIs26June)
        Me.Panel210.Location = New System.Drawing.Point(521, 150)
        Me.Panel210.Name = "Panel210"
        Me.Panel210.Size = New System.Drawing.Size(33, 26)
        Me.Panel210.TabIndex = 194
        '
        'chkIs26June
        '
        Me.chkIs26June.AutoSize = True
        Me.chkIs26June.Enabled = False
        Me.chkIs26June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs26June.Name = "chkIs26June"
        Me.chkIs26June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26June.TabIndex = 483
        Me.chkIs26June.TabStop = False
        Me.chkIs26June.UseVisualStyleBackColor = True
        Me.Panel211.BackColor = System.Drawing.Color.Transparent
        Me.Panel211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel211.Controls.Add(Me.chkIs26Jan)
        Me.Panel211.Location = New System.Drawing.Point(365, 150)
        Me.Panel211.Name = "Panel211"
        Me.Panel211.Size = New System.Drawing.Size(33, 26)
        Me.Panel211.TabIndex = 189
        '
        'chkIs26Jan
        '
        Me.chkIs26Jan.AutoSize = True
        Me.chkIs26Jan.Enabled = False
        Me.chkIs26Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs26Jan.Name = "chkIs26Jan"
        Me.chkIs26Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Jan.TabIndex = 483
        Me.chkIs26Jan.TabStop = False
        Me.chkIs26Jan.UseVisualStyleBackColor = True
        Me.Panel212.BackColor = System.Drawing.Color.Transparent
        Me.Panel212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel212.Controls.Add(Me.chkIs26AllMonths)
        Me.Panel212.Location = New System.Drawing.Point(322, 150)
        Me.Panel212.Name = "Panel212"
        Me.Panel212.Size = New System.Drawing.Size(45, 26)
        Me.Panel212.TabIndex = 188
        '
        'chkIs26AllMonths
        '
        Me.chkIs26AllMonths.AutoSize = True
        Me.chkIs26AllMonths.Enabled = False
        Me.chkIs26AllMonths.Location = New System.Drawing.Point(15, 5)
        Me.chkIs26AllMonths.Name = "chkIs26AllMonths"
        Me.chkIs26AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26AllMonths.TabIndex = 3
        Me.chkIs26AllMonths.UseVisualStyleBackColor = True
        Me.Panel213.BackColor = System.Drawing.Color.Transparent
        Me.Panel213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel213.Controls.Add(Me.DtpL26_Dob)
        Me.Panel213.Location = New System.Drawing.Point(253, 150)
        Me.Panel213.Name = "Panel213"
        Me.Panel213.Size = New System.Drawing.Size(71, 26)
        Me.Panel213.TabIndex = 187
        '
        'DtpL26_Dob
        '
        Me.DtpL26_Dob.AcceptsReturn = True
        Me.DtpL26_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL26_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL26_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL26_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL26_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL26_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL26_Dob.MaxLength = 10
        Me.DtpL26_Dob.Name = "DtpL26_Dob"
        Me.DtpL26_Dob.ReadOnly = True
        Me.DtpL26_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL26_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL26_Dob.TabIndex = 2
        Me.DtpL26_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel214.BackColor = System.Drawing.Color.Transparent
        Me.Panel214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel214.Controls.Add(Me.txtL26_TIN)
        Me.Panel214.Location = New System.Drawing.Point(183, 150)
        Me.Panel214.Name = "Panel214"
        Me.Panel214.Size = New System.Drawing.Size(72, 26)
        Me.Panel214.TabIndex = 186
        '
        'txtL26_TIN
        '
        Me.txtL26_TIN.AcceptsReturn = True
        Me.txtL26_TIN.BackColor = System.Drawing.Color.White
        Me.txtL26_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL26_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL26_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL26_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL26_TIN.Location = New System.Drawing.Point(2, 5)
        Me.txtL26_TIN.MaxLength = 11
        Me.txtL26_TIN.Name = "txtL26_TIN"
        Me.txtL26_TIN.ReadOnly = True
        Me.txtL26_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL26_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL26_TIN.TabIndex = 1
        Me.txtL26_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel216.BackColor = System.Drawing.Color.Transparent
        Me.Panel216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel216.Controls.Add(Me.chkIs25Nov)
        Me.Panel216.Location = New System.Drawing.Point(677, 125)
        Me.Panel216.Name = "Panel216"
        Me.Panel216.Size = New System.Drawing.Size(33, 26)
        Me.Panel216.TabIndex = 183
        '
        'chkIs25Nov
        '
        Me.chkIs25Nov.AutoSize = True
        Me.chkIs25Nov.Enabled = False
        Me.chkIs25Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs25Nov.Name = "chkIs25Nov"
        Me.chkIs25Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Nov.TabIndex = 483
        Me.chkIs25Nov.TabStop = False
        Me.chkIs25Nov.UseVisualStyleBackColor = True
        Me.Panel217.BackColor = System.Drawing.Color.Transparent
        Me.Panel217.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel217.Controls.Add(Me.chkIs25Oct)
        Me.Panel217.Location = New System.Drawing.Point(646, 125)
        Me.Panel217.Name = "Panel217"
        Me.Panel217.Size = New System.Drawing.Size(33, 26)
        Me.Panel217.TabIndex = 182
        '
        'chkIs25Oct
        '
        Me.chkIs25Oct.AutoSize = True
        Me.chkIs25Oct.Enabled = False
        Me.chkIs25Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs25Oct.Name = "chkIs25Oct"
        Me.chkIs25Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Oct.TabIndex = 483
        Me.chkIs25Oct.TabStop = False
        Me.chkIs25Oct.UseVisualStyleBackColor = True
        Me.Panel218.BackColor = System.Drawing.Color.Transparent
        Me.Panel218.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel218.Controls.Add(Me.chkIs25Sep)
        Me.Panel218.Location = New System.Drawing.Point(615, 125)
        Me.Panel218.Name = "Panel218"
        Me.Panel218.Size = New System.Drawing.Size(33, 26)
        Me.Panel218.TabIndex = 181
        '
        'chkIs25Sep
        '
        Me.chkIs25Sep.AutoSize = True
        Me.chkIs25Sep.Enabled = False
        Me.chkIs25Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs25Sep.Name = "chkIs25Sep"
        Me.chkIs25Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Sep.TabIndex = 483
        Me.chkIs25Sep.TabStop = False
        Me.chkIs25Sep.UseVisualStyleBackColor = True
        Me.Panel219.BackColor = System.Drawing.Color.Transparent
        Me.Panel219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel219.Controls.Add(Me.chkIs25Aug)
        Me.Panel219.Location = New System.Drawing.Point(584, 125)
        Me.Panel219.Name = "Panel219"
        Me.Panel219.Size = New System.Drawing.Size(33, 26)
        Me.Panel219.TabIndex = 180
        '
        'chkIs25Aug
        '
        Me.chkIs25Aug.AutoSize = True
        Me.chkIs25Aug.Enabled = False
        Me.chkIs25Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs25Aug.Name = "chkIs25Aug"
        Me.chkIs25Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Aug.TabIndex = 483
        Me.chkIs25Aug.TabStop = False
        Me.chkIs25Aug.UseVisualStyleBackColor = True
        Me.Panel220.BackColor = System.Drawing.Color.Transparent
        Me.Panel220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel220.Controls.Add(Me.chkIs25Dec)
        Me.Panel220.Location = New System.Drawing.Point(708, 125)
        Me.Panel220.Name = "Panel220"
        Me.Panel220.Size = New System.Drawing.Size(33, 26)
        Me.Panel220.TabIndex = 184
        '
        'chkIs25Dec
        '
        Me.chkIs25Dec.AutoSize = True
        Me.chkIs25Dec.Enabled = False
        Me.chkIs25Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs25Dec.Name = "chkIs25Dec"
        Me.chkIs25Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Dec.TabIndex = 483
        Me.chkIs25Dec.TabStop = False
        Me.chkIs25Dec.UseVisualStyleBackColor = True
        Me.Panel221.BackColor = System.Drawing.Color.Transparent
        Me.Panel221.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel221.Controls.Add(Me.chkIs25July)
        Me.Panel221.Location = New System.Drawing.Point(553, 125)
        Me.Panel221.Name = "Panel221"
        Me.Panel221.Size = New System.Drawing.Size(33, 26)
        Me.Panel221.TabIndex = 179
        '
        'chkIs25July
        '
        Me.chkIs25July.AutoSize = True
        Me.chkIs25July.Enabled = False
        Me.chkIs25July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs25July.Name = "chkIs25July"
        Me.chkIs25July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25July.TabIndex = 483
        Me.chkIs25July.TabStop = False
        Me.chkIs25July.UseVisualStyleBackColor = True
        Me.Panel222.BackColor = System.Drawing.Color.Transparent
        Me.Panel222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel222.Controls.Add(Me.chkIs25May)
        Me.Panel222.Location = New System.Drawing.Point(490, 125)
        Me.Panel222.Name = "Panel222"
        Me.Panel222.Size = New System.Drawing.Size(33, 26)
        Me.Panel222.TabIndex = 177
        '
        'chkIs25May
        '
        Me.chkIs25May.AutoSize = True
        Me.chkIs25May.Enabled = False
        Me.chkIs25May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs25May.Name = "chkIs25May"
        Me.chkIs25May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25May.TabIndex = 483
        Me.chkIs25May.TabStop = False
        Me.chkIs25May.UseVisualStyleBackColor = True
        Me.Panel223.BackColor = System.Drawing.Color.Transparent
        Me.Panel223.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel223.Controls.Add(Me.chkIs25April)
        Me.Panel223.Location = New System.Drawing.Point(459, 125)
        Me.Panel223.Name = "Panel223"
        Me.Panel223.Size = New System.Drawing.Size(33, 26)
        Me.Panel223.TabIndex = 176
        '
        'chkIs25April
        '
        Me.chkIs25April.AutoSize = True
        Me.chkIs25April.Enabled = False
        Me.chkIs25April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs25April.Name = "chkIs25April"
        Me.chkIs25April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25April.TabIndex = 483
        Me.chkIs25April.TabStop = False
        Me.chkIs25April.UseVisualStyleBackColor = True
        Me.Panel224.BackColor = System.Drawing.Color.Transparent
        Me.Panel224.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel224.Controls.Add(Me.chkIs25Mar)
        Me.Panel224.Location = New System.Drawing.Point(428, 125)
        Me.Panel224.Name = "Panel224"
        Me.Panel224.Size = New System.Drawing.Size(33, 26)
        Me.Panel224.TabIndex = 175
        '
        'chkIs25Mar
        '
        Me.chkIs25Mar.AutoSize = True
        Me.chkIs25Mar.Enabled = False
        Me.chkIs25Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs25Mar.Name = "chkIs25Mar"
        Me.chkIs25Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Mar.TabIndex = 483
        Me.chkIs25Mar.TabStop = False
        Me.chkIs25Mar.UseVisualStyleBackColor = True
        Me.Panel225.BackColor = System.Drawing.Color.Transparent
        Me.Panel225.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel225.Controls.Add(Me.chkIs25Feb)
        Me.Panel225.Location = New System.Drawing.Point(397, 125)
        Me.Panel225.Name = "Panel225"
        Me.Panel225.Size = New System.Drawing.Size(33, 26)
        Me.Panel225.TabIndex = 174
        '
        'chkIs25Feb
        '
        Me.chkIs25Feb.AutoSize = True
        Me.chkIs25Feb.Enabled = False
        Me.chkIs25Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs25Feb.Name = "chkIs25Feb"
        Me.chkIs25Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Feb.TabIndex = 483
        Me.chkIs25Feb.TabStop = False
        Me.chkIs25Feb.UseVisualStyleBackColor = True
        Me.Panel226.BackColor = System.Drawing.Color.Transparent
        Me.Panel226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel226.Controls.Add(Me.chkIs25June)
        Me.Panel226.Location = New System.Drawing.Point(521, 125)
        Me.Panel226.Name = "Panel226"
        Me.Panel226.Size = New System.Drawing.Size(33, 26)
        Me.Panel226.TabIndex = 178
        '
        'chkIs25June
        '
        Me.chkIs25June.AutoSize = True
        Me.chkIs25June.Enabled = False
        Me.chkIs25June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs25June.Name = "chkIs25June"
        Me.chkIs25June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25June.TabIndex = 483
        Me.chkIs25June.TabStop = False
        Me.chkIs25June.UseVisualStyleBackColor = True
        Me.Panel227.BackColor = System.Drawing.Color.Transparent
        Me.Panel227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel227.Controls.Add(Me.chkIs25Jan)
        Me.Panel227.Location = New System.Drawing.Point(365, 125)
        Me.Panel227.Name = "Panel227"
        Me.Panel227.Size = New System.Drawing.Size(33, 26)
        Me.Panel227.TabIndex = 173
        '
        'chkIs25Jan
        '
        Me.chkIs25Jan.AutoSize = True
        Me.chkIs25Jan.Enabled = False
        Me.chkIs25Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs25Jan.Name = "chkIs25Jan"
        Me.chkIs25Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Jan.TabIndex = 483
        Me.chkIs25Jan.TabStop = False
        Me.chkIs25Jan.UseVisualStyleBackColor = True
        Me.Panel228.BackColor = System.Drawing.Color.Transparent
        Me.Panel228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel228.Controls.Add(Me.chkIs25AllMonths)
        Me.Panel228.Location = New System.Drawing.Point(322, 125)
        Me.Panel228.Name = "Panel228"
        Me.Panel228.Size = New System.Drawing.Size(45, 26)
        Me.Panel228.TabIndex = 172
        '
        'chkIs25AllMonths
        '
        Me.chkIs25AllMonths.AutoSize = True
        Me.chkIs25AllMonths.Enabled = False
        Me.chkIs25AllMonths.Location = New System.Drawing.Point(15, 5)
        Me.chkIs25AllMonths.Name = "chkIs25AllMonths"
        Me.chkIs25AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25AllMonths.TabIndex = 3
        Me.chkIs25AllMonths.UseVisualStyleBackColor = True
        Me.Panel229.BackColor = System.Drawing.Color.Transparent
        Me.Panel229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel229.Controls.Add(Me.DtpL25_Dob)
        Me.Panel229.Location = New System.Drawing.Point(253, 125)
        Me.Panel229.Name = "Panel229"
        Me.Panel229.Size = New System.Drawing.Size(71, 26)
        Me.Panel229.TabIndex = 171
        '
        'DtpL25_Dob
        '
        Me.DtpL25_Dob.AcceptsReturn = True
        Me.DtpL25_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL25_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL25_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL25_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL25_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL25_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL25_Dob.MaxLength = 10
        Me.DtpL25_Dob.Name = "DtpL25_Dob"
        Me.DtpL25_Dob.ReadOnly = True
        Me.DtpL25_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL25_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL25_Dob.TabIndex = 2
        Me.DtpL25_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel230.BackColor = System.Drawing.Color.Transparent
        Me.Panel230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel230.Controls.Add(Me.txtL25_TIN)
        Me.Panel230.Location = New System.Drawing.Point(183, 125)
        Me.Panel230.Name = "Panel230"
        Me.Panel230.Size = New System.Drawing.Size(72, 26)
        Me.Panel230.TabIndex = 170
        '
        'txtL25_TIN
        '
        Me.txtL25_TIN.AcceptsReturn = True
        Me.txtL25_TIN.BackColor = System.Drawing.Color.White
        Me.txtL25_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL25_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL25_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL25_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL25_TIN.Location = New System.Drawing.Point(2, 5)
        Me.txtL25_TIN.MaxLength = 11
        Me.txtL25_TIN.Name = "txtL25_TIN"
        Me.txtL25_TIN.ReadOnly = True
        Me.txtL25_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL25_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL25_TIN.TabIndex = 1
        Me.txtL25_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel232.BackColor = System.Drawing.Color.Transparent
        Me.Panel232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel232.Controls.Add(Me.chkIs24Nov)
        Me.Panel232.Location = New System.Drawing.Point(677, 100)
        Me.Panel232.Name = "Panel232"
        Me.Panel232.Size = New System.Drawing.Size(33, 26)
        Me.Panel232.TabIndex = 167
        '
        'chkIs24Nov
        '
        Me.chkIs24Nov.AutoSize = True
        Me.chkIs24Nov.Enabled = False
        Me.chkIs24Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs24Nov.Name = "chkIs24Nov"
        Me.chkIs24Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Nov.TabIndex = 483
        Me.chkIs24Nov.TabStop = False
        Me.chkIs24Nov.UseVisualStyleBackColor = True
        Me.Panel233.BackColor = System.Drawing.Color.Transparent
        Me.Panel233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel233.Controls.Add(Me.chkIs24Oct)
        Me.Panel233.Location = New System.Drawing.Point(646, 100)
        Me.Panel233.Name = "Panel233"
        Me.Panel233.Size = New System.Drawing.Size(33, 26)
        Me.Panel233.TabIndex = 166
        '
        'chkIs24Oct
        '
        Me.chkIs24Oct.AutoSize = True
        Me.chkIs24Oct.Enabled = False
        Me.chkIs24Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs24Oct.Name = "chkIs24Oct"
        Me.chkIs24Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Oct.TabIndex = 483
        Me.chkIs24Oct.TabStop = False
        Me.chkIs24Oct.UseVisualStyleBackColor = True
        Me.Panel234.BackColor = System.Drawing.Color.Transparent
        Me.Panel234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel234.Controls.Add(Me.chkIs24Sep)
        Me.Panel234.Location = New System.Drawing.Point(615, 100)
        Me.Panel234.Name = "Panel234"
        Me.Panel234.Size = New System.Drawing.Size(33, 26)
        Me.Panel234.TabIndex = 165
        '
        'chkIs24Sep
        '
        Me.chkIs24Sep.AutoSize = True
        Me.chkIs24Sep.Enabled = False
        Me.chkIs24Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs24Sep.Name = "chkIs24Sep"
        Me.chkIs24Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Sep.TabIndex = 483
        Me.chkIs24Sep.TabStop = False
        Me.chkIs24Sep.UseVisualStyleBackColor = True
        Me.Panel235.BackColor = System.Drawing.Color.Transparent
        Me.Panel235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel235.Controls.Add(Me.chkIs24Aug)
        Me.Panel235.Location = New System.Drawing.Point(584, 100)
        Me.Panel235.Name = "Panel235"
        Me.Panel235.Size = New System.Drawing.Size(33, 26)
        Me.Panel235.TabIndex = 164
        '
        'chkIs24Aug
        '
        Me.chkIs24Aug.AutoSize = True
        Me.chkIs24Aug.Enabled = False
        Me.chkIs24Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs24Aug.Name = "chkIs24Aug"
        Me.chkIs24Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Aug.TabIndex = 483
        Me.chkIs24Aug.TabStop = False
        Me.chkIs24Aug.UseVisualStyleBackColor = True
        Me.Panel236.BackColor = System.Drawing.Color.Transparent
        Me.Panel236.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel236.Controls.Add(Me.chkIs24Dec)
        Me.Panel236.Location = New System.Drawing.Point(708, 100)
        Me.Panel236.Name = "Panel236"
        Me.Panel236.Size = New System.Drawing.Size(33, 26)
        Me.Panel236.TabIndex = 168
        '
        'chkIs24Dec
        '
        Me.chkIs24Dec.AutoSize = True
        Me.chkIs24Dec.Enabled = False
        Me.chkIs24Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs24Dec.Name = "chkIs24Dec"
        Me.chkIs24Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Dec.TabIndex = 483
        Me.chkIs24Dec.TabStop = False
        Me.chkIs24Dec.UseVisualStyleBackColor = True
        Me.Panel237.BackColor = System.Drawing.Color.Transparent
        Me.Panel237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel237.Controls.Add(Me.chkIs24July)
        Me.Panel237.Location = New System.Drawing.Point(553, 100)
        Me.Panel237.Name = "Panel237"
        Me.Panel237.Size = New System.Drawing.Size(33, 26)
        Me.Panel237.TabIndex = 163
        '
        'chkIs24July
        '
        Me.chkIs24July.AutoSize = True
        Me.chkIs24July.Enabled = False
        Me.chkIs24July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs24July.Name = "chkIs24July"
        Me.chkIs24July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24July.TabIndex = 483
        Me.chkIs24July.TabStop = False
        Me.chkIs24July.UseVisualStyleBackColor = True
        Me.Panel238.BackColor = System.Drawing.Color.Transparent
        Me.Panel238.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel238.Controls.Add(Me.chkIs24May)
        Me.Panel238.Location = New System.Drawing.Point(490, 100)
        Me.Panel238.Name = "Panel238"
        Me.Panel238.Size = New System.Drawing.Size(33, 26)
        Me.Panel238.TabIndex = 161
        '
        'chkIs24May
        '
        Me.chkIs24May.AutoSize = True
        Me.chkIs24May.Enabled = False
        Me.chkIs24May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs24May.Name = "chkIs24May"
        Me.chkIs24May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24May.TabIndex = 483
        Me.chkIs24May.TabStop = False
        Me.chkIs24May.UseVisualStyleBackColor = True
        Me.Panel239.BackColor = System.Drawing.Color.Transparent
        Me.Panel239.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel239.Controls.Add(Me.chkIs24April)
        Me.Panel239.Location = New System.Drawing.Point(459, 100)
        Me.Panel239.Name = "Panel239"
        Me.Panel239.Size = New System.Drawing.Size(33, 26)
        Me.Panel239.TabIndex = 160
        '
        'chkIs24April
        '
        Me.chkIs24April.AutoSize = True
        Me.chkIs24April.Enabled = False
        Me.chkIs24April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs24April.Name = "chkIs24April"
        Me.chkIs24April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24April.TabIndex = 483
        Me.chkIs24April.TabStop = False
        Me.chkIs24April.UseVisualStyleBackColor = True
        Me.Panel240.BackColor = System.Drawing.Color.Transparent
        Me.Panel240.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel240.Controls.Add(Me.chkIs24Mar)
        Me.Panel240.Location = New System.Drawing.Point(428, 100)
        Me.Panel240.Name = "Panel240"
        Me.Panel240.Size = New System.Drawing.Size(33, 26)
        Me.Panel240.TabIndex = 159
        '
        'chkIs24Mar
        '
        Me.chkIs24Mar.AutoSize = True
        Me.chkIs24Mar.Enabled = False
        Me.chkIs24Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs24Mar.Name = "chkIs24Mar"
        Me.chkIs24Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Mar.TabIndex = 483
        Me.chkIs24Mar.TabStop = False
        Me.chkIs24Mar.UseVisualStyleBackColor = True
        Me.Panel241.BackColor = System.Drawing.Color.Transparent
        Me.Panel241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel241.Controls.Add(Me.chkIs24Feb)
        Me.Panel241.Location = New System.Drawing.Point(397, 100)
        Me.Panel241.Name = "Panel241"
        Me.Panel241.Size = New System.Drawing.Size(33, 26)
        Me.Panel241.TabIndex = 158
        '
        'chkIs24Feb
        '
        Me.chkIs24Feb.AutoSize = True
        Me.chkIs24Feb.Enabled = False
        Me.chkIs24Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs24Feb.Name = "chkIs24Feb"
        Me.chkIs24Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Feb.TabIndex = 483
        Me.chkIs24Feb.TabStop = False
        Me.chkIs24Feb.UseVisualStyleBackColor = True
        Me.Panel242.BackColor = System.Drawing.Color.Transparent
        Me.Panel242.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel242.Controls.Add(Me.chkIs24June)
        Me.Panel242.Location = New System.Drawing.Point(521, 100)
        Me.Panel242.Name = "Panel242"
        Me.Panel242.Size = New System.Drawing.Size(33, 26)
        Me.Panel242.TabIndex = 162
        '
        'chkIs24June
        '
        Me.chkIs24June.AutoSize = True
        Me.chkIs24June.Enabled = False
        Me.chkIs24June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs24June.Name = "chkIs24June"
        Me.chkIs24June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24June.TabIndex = 483
        Me.chkIs24June.TabStop = False
        Me.chkIs24June.UseVisualStyleBackColor = True
        Me.Panel243.BackColor = System.Drawing.Color.Transparent
        Me.Panel243.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel243.Controls.Add(Me.chkIs24Jan)
        Me.Panel243.Location = New System.Drawing.Point(365, 100)
        Me.Panel243.Name = "Panel243"
        Me.Panel243.Size = New System.Drawing.Size(33, 26)
        Me.Panel243.TabIndex = 157
        '
        'chkIs24Jan
        '
        Me.chkIs24Jan.AutoSize = True
        Me.chkIs24Jan.Enabled = False
        Me.chkIs24Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs24Jan.Name = "chkIs24Jan"
        Me.chkIs24Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Jan.TabIndex = 483
        Me.chkIs24Jan.TabStop = False
        Me.chkIs24Jan.UseVisualStyleBackColor = True
        Me.Panel244.BackColor = System.Drawing.Color.Transparent
        Me.Panel244.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel244.Controls.Add(Me.chkIs24AllMonths)
        Me.Panel244.Location = New System.Drawing.Point(322, 100)
        Me.Panel244.Name = "Panel244"
        Me.Panel244.Size = New System.Drawing.Size(45, 26)
        Me.Panel244.TabIndex = 156
        '
        'chkIs24AllMonths
        '
        Me.chkIs24AllMonths.AutoSize = True
        Me.chkIs24AllMonths.Enabled = False
        Me.chkIs24AllMonths.Location = New System.Drawing.Point(15, 5)
        Me.chkIs24AllMonths.Name = "chkIs24AllMonths"
        Me.chkIs24AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24AllMonths.TabIndex = 3
        Me.chkIs24AllMonths.UseVisualStyleBackColor = True
        Me.Panel245.BackColor = System.Drawing.Color.Transparent
        Me.Panel245.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel245.Controls.Add(Me.DtpL24_Dob)
        Me.Panel245.Location = New System.Drawing.Point(253, 100)
        Me.Panel245.Name = "Panel245"
        Me.Panel245.Size = New System.Drawing.Size(71, 26)
        Me.Panel245.TabIndex = 155
        '
        'DtpL24_Dob
        '
        Me.DtpL24_Dob.AcceptsReturn = True
        Me.DtpL24_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL24_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL24_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL24_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL24_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL24_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL24_Dob.MaxLength = 10
        Me.DtpL24_Dob.Name = "DtpL24_Dob"
        Me.DtpL24_Dob.ReadOnly = True
        Me.DtpL24_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL24_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL24_Dob.TabIndex = 2
        Me.DtpL24_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel246.BackColor = System.Drawing.Color.Transparent
        Me.Panel246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel246.Controls.Add(Me.txtL24_TIN)
        Me.Panel246.Location = New System.Drawing.Point(183, 100)
        Me.Panel246.Name = "Panel246"
        Me.Panel246.Size = New System.Drawing.Size(72, 26)
        Me.Panel246.TabIndex = 154
        '
        'txtL24_TIN
        '
        Me.txtL24_TIN.AcceptsReturn = True
        Me.txtL24_TIN.BackColor = System.Drawing.Color.White
        Me.txtL24_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL24_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL24_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL24_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL24_TIN.Location = New System.Drawing.Point(2, 5)
        Me.txtL24_TIN.MaxLength = 11
        Me.txtL24_TIN.Name = "txtL24_TIN"
        Me.txtL24_TIN.ReadOnly = True
        Me.txtL24_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL24_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL24_TIN.TabIndex = 1
        Me.txtL24_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Panel248.BackColor = System.Drawing.Color.Transparent
        Me.Panel248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel248.Controls.Add(Me.chkIs23Nov)
        Me.Panel248.Location = New System.Drawing.Point(677, 75)
        Me.Panel248.Name = "Panel248"
        Me.Panel248.Size = New System.Drawing.Size(33, 26)
        Me.Panel248.TabIndex = 151
        '
        'chkIs23Nov
        '
        Me.chkIs23Nov.AutoSize = True
        Me.chkIs23Nov.Enabled = False
        Me.chkIs23Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs23Nov.Name = "chkIs23Nov"
        Me.chkIs23Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Nov.TabIndex = 483
        Me.chkIs23Nov.TabStop = False
        Me.chkIs23Nov.UseVisualStyleBackColor = True
        Me.Panel249.BackColor = System.Drawing.Color.Transparent
        Me.Panel249.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel249.Controls.Add(Me.chkIs23Oct)
        Me.Panel249.Location = New System.Drawing.Point(646, 75)
        Me.Panel249.Name = "Panel249"
        Me.Panel249.Size = New System.Drawing.Size(33, 26)
        Me.Panel249.TabIndex = 150
        '
        'chkIs23Oct
        '
        Me.chkIs23Oct.AutoSize = True
        Me.chkIs23Oct.Enabled = False
        Me.chkIs23Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs23Oct.Name = "chkIs23Oct"
        Me.chkIs23Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Oct.TabIndex = 483
        Me.chkIs23Oct.TabStop = False
        Me.chkIs23Oct.UseVisualStyleBackColor = True
        Me.Panel250.BackColor = System.Drawing.Color.Transparent


    End Sub
End Class
