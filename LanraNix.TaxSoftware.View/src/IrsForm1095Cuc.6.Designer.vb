Partial Class IrsForm1095Cuc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'chkIs33April
        '
        Me.chkIs33April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs33April.Name = "chkIs33April"
        Me.chkIs33April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33April.TabIndex = 483
        Me.chkIs33April.TabStop = False
        Me.chkIs33April.UseVisualStyleBackColor = True
        '
        'Panel305
        '
        Me.Panel305.BackColor = System.Drawing.Color.Transparent
        Me.Panel305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel305.Controls.Add(Me.chkIs33Mar)
        Me.Panel305.Location = New System.Drawing.Point(428, 325)
        Me.Panel305.Name = "Panel305"
        Me.Panel305.Size = New System.Drawing.Size(33, 26)
        Me.Panel305.TabIndex = 303
        '
        'chkIs33Mar
        '
        Me.chkIs33Mar.AutoSize = True
        Me.chkIs33Mar.Enabled = False
        Me.chkIs33Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs33Mar.Name = "chkIs33Mar"
        Me.chkIs33Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Mar.TabIndex = 483
        Me.chkIs33Mar.TabStop = False
        Me.chkIs33Mar.UseVisualStyleBackColor = True
        '
        'Panel306
        '
        Me.Panel306.BackColor = System.Drawing.Color.Transparent
        Me.Panel306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel306.Controls.Add(Me.chkIs33Feb)
        Me.Panel306.Location = New System.Drawing.Point(397, 325)
        Me.Panel306.Name = "Panel306"
        Me.Panel306.Size = New System.Drawing.Size(33, 26)
        Me.Panel306.TabIndex = 302
        '
        'chkIs33Feb
        '
        Me.chkIs33Feb.AutoSize = True
        Me.chkIs33Feb.Enabled = False
        Me.chkIs33Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs33Feb.Name = "chkIs33Feb"
        Me.chkIs33Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Feb.TabIndex = 483
        Me.chkIs33Feb.TabStop = False
        Me.chkIs33Feb.UseVisualStyleBackColor = True
        '
        'Panel307
        '
        Me.Panel307.BackColor = System.Drawing.Color.Transparent
        Me.Panel307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel307.Controls.Add(Me.chkIs33June)
        Me.Panel307.Location = New System.Drawing.Point(521, 325)
        Me.Panel307.Name = "Panel307"
        Me.Panel307.Size = New System.Drawing.Size(33, 26)
        Me.Panel307.TabIndex = 306
        '
        'chkIs33June
        '
        Me.chkIs33June.AutoSize = True
        Me.chkIs33June.Enabled = False
        Me.chkIs33June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs33June.Name = "chkIs33June"
        Me.chkIs33June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33June.TabIndex = 483
        Me.chkIs33June.TabStop = False
        Me.chkIs33June.UseVisualStyleBackColor = True
        '
        'Panel308
        '
        Me.Panel308.BackColor = System.Drawing.Color.Transparent
        Me.Panel308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel308.Controls.Add(Me.chkIs33Jan)
        Me.Panel308.Location = New System.Drawing.Point(365, 325)
        Me.Panel308.Name = "Panel308"
        Me.Panel308.Size = New System.Drawing.Size(33, 26)
        Me.Panel308.TabIndex = 301
        '
        'chkIs33Jan
        '
        Me.chkIs33Jan.AutoSize = True
        Me.chkIs33Jan.Enabled = False
        Me.chkIs33Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs33Jan.Name = "chkIs33Jan"
        Me.chkIs33Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Jan.TabIndex = 483
        Me.chkIs33Jan.TabStop = False
        Me.chkIs33Jan.UseVisualStyleBackColor = True
        '
        'Panel309
        '
        Me.Panel309.BackColor = System.Drawing.Color.Transparent
        Me.Panel309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel309.Controls.Add(Me.chkIs33AllMonths)
        Me.Panel309.Location = New System.Drawing.Point(322, 325)
        Me.Panel309.Name = "Panel309"
        Me.Panel309.Size = New System.Drawing.Size(45, 26)
        Me.Panel309.TabIndex = 300
        '
        'chkIs33AllMonths
        '
        Me.chkIs33AllMonths.AutoSize = True
        Me.chkIs33AllMonths.Enabled = False
        Me.chkIs33AllMonths.Location = New System.Drawing.Point(15, 5)
        Me.chkIs33AllMonths.Name = "chkIs33AllMonths"
        Me.chkIs33AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33AllMonths.TabIndex = 3
        Me.chkIs33AllMonths.UseVisualStyleBackColor = True
        '
        'Panel310
        '
        Me.Panel310.BackColor = System.Drawing.Color.Transparent
        Me.Panel310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel310.Controls.Add(Me.DtpL33_Dob)
        Me.Panel310.Location = New System.Drawing.Point(253, 325)
        Me.Panel310.Name = "Panel310"
        Me.Panel310.Size = New System.Drawing.Size(71, 26)
        Me.Panel310.TabIndex = 299
        '
        'DtpL33_Dob
        '
        Me.DtpL33_Dob.AcceptsReturn = True
        Me.DtpL33_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL33_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL33_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL33_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL33_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL33_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL33_Dob.MaxLength = 10
        Me.DtpL33_Dob.Name = "DtpL33_Dob"
        Me.DtpL33_Dob.ReadOnly = True
        Me.DtpL33_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL33_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL33_Dob.TabIndex = 2
        Me.DtpL33_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel311
        '
        Me.Panel311.BackColor = System.Drawing.Color.Transparent
        Me.Panel311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel311.Controls.Add(Me.txtL33_TIN)
        Me.Panel311.Location = New System.Drawing.Point(183, 325)
        Me.Panel311.Name = "Panel311"
        Me.Panel311.Size = New System.Drawing.Size(72, 26)
        Me.Panel311.TabIndex = 298
        '
        'txtL33_TIN
        '
        Me.txtL33_TIN.AcceptsReturn = True
        Me.txtL33_TIN.BackColor = System.Drawing.Color.White
        Me.txtL33_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL33_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL33_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL33_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL33_TIN.Location = New System.Drawing.Point(2, 5)
        Me.txtL33_TIN.MaxLength = 11
        Me.txtL33_TIN.Name = "txtL33_TIN"
        Me.txtL33_TIN.ReadOnly = True
        Me.txtL33_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL33_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL33_TIN.TabIndex = 1
        Me.txtL33_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel313
        '
        Me.Panel313.BackColor = System.Drawing.Color.Transparent
        Me.Panel313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel313.Controls.Add(Me.chkIs32Nov)
        Me.Panel313.Location = New System.Drawing.Point(677, 300)
        Me.Panel313.Name = "Panel313"
        Me.Panel313.Size = New System.Drawing.Size(33, 26)
        Me.Panel313.TabIndex = 295
        '
        'chkIs32Nov
        '
        Me.chkIs32Nov.AutoSize = True
        Me.chkIs32Nov.Enabled = False
        Me.chkIs32Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs32Nov.Name = "chkIs32Nov"
        Me.chkIs32Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Nov.TabIndex = 483
        Me.chkIs32Nov.TabStop = False
        Me.chkIs32Nov.UseVisualStyleBackColor = True
        '
        'Panel314
        '
        Me.Panel314.BackColor = System.Drawing.Color.Transparent
        Me.Panel314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel314.Controls.Add(Me.chkIs32Oct)
        Me.Panel314.Location = New System.Drawing.Point(646, 300)
        Me.Panel314.Name = "Panel314"
        Me.Panel314.Size = New System.Drawing.Size(33, 26)
        Me.Panel314.TabIndex = 294
        '
        'chkIs32Oct
        '
        Me.chkIs32Oct.AutoSize = True
        Me.chkIs32Oct.Enabled = False
        Me.chkIs32Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs32Oct.Name = "chkIs32Oct"
        Me.chkIs32Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Oct.TabIndex = 483
        Me.chkIs32Oct.TabStop = False
        Me.chkIs32Oct.UseVisualStyleBackColor = True
        '
        'Panel315
        '
        Me.Panel315.BackColor = System.Drawing.Color.Transparent
        Me.Panel315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel315.Controls.Add(Me.chkIs32Sep)
        Me.Panel315.Location = New System.Drawing.Point(615, 300)
        Me.Panel315.Name = "Panel315"
        Me.Panel315.Size = New System.Drawing.Size(33, 26)
        Me.Panel315.TabIndex = 293
        '
        'chkIs32Sep
        '
        Me.chkIs32Sep.AutoSize = True
        Me.chkIs32Sep.Enabled = False
        Me.chkIs32Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs32Sep.Name = "chkIs32Sep"
        Me.chkIs32Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Sep.TabIndex = 483
        Me.chkIs32Sep.TabStop = False
        Me.chkIs32Sep.UseVisualStyleBackColor = True
        '
        'Panel316
        '
        Me.Panel316.BackColor = System.Drawing.Color.Transparent
        Me.Panel316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel316.Controls.Add(Me.chkIs32Aug)
        Me.Panel316.Location = New System.Drawing.Point(584, 300)
        Me.Panel316.Name = "Panel316"
        Me.Panel316.Size = New System.Drawing.Size(33, 26)
        Me.Panel316.TabIndex = 292
        '
        'chkIs32Aug
        '
        Me.chkIs32Aug.AutoSize = True
        Me.chkIs32Aug.Enabled = False
        Me.chkIs32Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs32Aug.Name = "chkIs32Aug"
        Me.chkIs32Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Aug.TabIndex = 483
        Me.chkIs32Aug.TabStop = False
        Me.chkIs32Aug.UseVisualStyleBackColor = True
        '
        'Panel317
        '
        Me.Panel317.BackColor = System.Drawing.Color.Transparent
        Me.Panel317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel317.Controls.Add(Me.chkIs32Dec)
        Me.Panel317.Location = New System.Drawing.Point(708, 300)
        Me.Panel317.Name = "Panel317"
        Me.Panel317.Size = New System.Drawing.Size(33, 26)
        Me.Panel317.TabIndex = 296
        '
        'chkIs32Dec
        '
        Me.chkIs32Dec.AutoSize = True
        Me.chkIs32Dec.Enabled = False
        Me.chkIs32Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs32Dec.Name = "chkIs32Dec"
        Me.chkIs32Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Dec.TabIndex = 483
        Me.chkIs32Dec.TabStop = False
        Me.chkIs32Dec.UseVisualStyleBackColor = True
        '
        'Panel318
        '
        Me.Panel318.BackColor = System.Drawing.Color.Transparent
        Me.Panel318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel318.Controls.Add(Me.chkIs32July)
        Me.Panel318.Location = New System.Drawing.Point(553, 300)
        Me.Panel318.Name = "Panel318"
        Me.Panel318.Size = New System.Drawing.Size(33, 26)
        Me.Panel318.TabIndex = 291
        '
        'chkIs32July
        '
        Me.chkIs32July.AutoSize = True
        Me.chkIs32July.Enabled = False
        Me.chkIs32July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs32July.Name = "chkIs32July"
        Me.chkIs32July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32July.TabIndex = 483
        Me.chkIs32July.TabStop = False
        Me.chkIs32July.UseVisualStyleBackColor = True
        '
        'Panel319
        '
        Me.Panel319.BackColor = System.Drawing.Color.Transparent
        Me.Panel319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel319.Controls.Add(Me.chkIs32May)
        Me.Panel319.Location = New System.Drawing.Point(490, 300)
        Me.Panel319.Name = "Panel319"
        Me.Panel319.Size = New System.Drawing.Size(33, 26)
        Me.Panel319.TabIndex = 289
        '
        'chkIs32May
        '
        Me.chkIs32May.AutoSize = True
        Me.chkIs32May.Enabled = False
        Me.chkIs32May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs32May.Name = "chkIs32May"
        Me.chkIs32May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32May.TabIndex = 483
        Me.chkIs32May.TabStop = False
        Me.chkIs32May.UseVisualStyleBackColor = True
        '
        'Panel320
        '
        Me.Panel320.BackColor = System.Drawing.Color.Transparent
        Me.Panel320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel320.Controls.Add(Me.chkIs32April)
        Me.Panel320.Location = New System.Drawing.Point(459, 300)
        Me.Panel320.Name = "Panel320"
        Me.Panel320.Size = New System.Drawing.Size(33, 26)
        Me.Panel320.TabIndex = 288
        '
        'chkIs32April
        '
        Me.chkIs32April.AutoSize = True
        Me.chkIs32April.Enabled = False
        Me.chkIs32April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs32April.Name = "chkIs32April"
        Me.chkIs32April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32April.TabIndex = 483
        Me.chkIs32April.TabStop = False
        Me.chkIs32April.UseVisualStyleBackColor = True
        '
        'Panel321
        '
        Me.Panel321.BackColor = System.Drawing.Color.Transparent
        Me.Panel321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel321.Controls.Add(Me.chkIs32Mar)
        Me.Panel321.Location = New System.Drawing.Point(428, 300)
        Me.Panel321.Name = "Panel321"
        Me.Panel321.Size = New System.Drawing.Size(33, 26)
        Me.Panel321.TabIndex = 287
        '
        'chkIs32Mar
        '
        Me.chkIs32Mar.AutoSize = True
        Me.chkIs32Mar.Enabled = False
        Me.chkIs32Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs32Mar.Name = "chkIs32Mar"
        Me.chkIs32Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Mar.TabIndex = 483
        Me.chkIs32Mar.TabStop = False
        Me.chkIs32Mar.UseVisualStyleBackColor = True
        '
        'Panel322
        '
        Me.Panel322.BackColor = System.Drawing.Color.Transparent
        Me.Panel322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel322.Controls.Add(Me.chkIs32Feb)
        Me.Panel322.Location = New System.Drawing.Point(397, 300)
        Me.Panel322.Name = "Panel322"
        Me.Panel322.Size = New System.Drawing.Size(33, 26)
        Me.Panel322.TabIndex = 286
        '
        'chkIs32Feb
        '
        Me.chkIs32Feb.AutoSize = True
        Me.chkIs32Feb.Enabled = False
        Me.chkIs32Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs32Feb.Name = "chkIs32Feb"
        Me.chkIs32Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Feb.TabIndex = 483
        Me.chkIs32Feb.TabStop = False
        Me.chkIs32Feb.UseVisualStyleBackColor = True
        '
        'Panel323
        '
        Me.Panel323.BackColor = System.Drawing.Color.Transparent
        Me.Panel323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel323.Controls.Add(Me.chkIs32June)
        Me.Panel323.Location = New System.Drawing.Point(521, 300)
        Me.Panel323.Name = "Panel323"
        Me.Panel323.Size = New System.Drawing.Size(33, 26)
        Me.Panel323.TabIndex = 290
        '
        'chkIs32June
        '
        Me.chkIs32June.AutoSize = True
        Me.chkIs32June.Enabled = False
        Me.chkIs32June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs32June.Name = "chkIs32June"
        Me.chkIs32June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32June.TabIndex = 483
        Me.chkIs32June.TabStop = False
        Me.chkIs32June.UseVisualStyleBackColor = True
        '
        'Panel324
        '
        Me.Panel324.BackColor = System.Drawing.Color.Transparent
        Me.Panel324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel324.Controls.Add(Me.chkIs32Jan)
        Me.Panel324.Location = New System.Drawing.Point(365, 300)
        Me.Panel324.Name = "Panel324"
        Me.Panel324.Size = New System.Drawing.Size(33, 26)
        Me.Panel324.TabIndex = 285
        '
        'chkIs32Jan
        '
        Me.chkIs32Jan.AutoSize = True
        Me.chkIs32Jan.Enabled = False
        Me.chkIs32Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs32Jan.Name = "chkIs32Jan"
        Me.chkIs32Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Jan.TabIndex = 483
        Me.chkIs32Jan.TabStop = False
        Me.chkIs32Jan.UseVisualStyleBackColor = True
        '
        'Panel325
        '
        Me.Panel325.BackColor = System.Drawing.Color.Transparent
        Me.Panel325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel325.Controls.Add(Me.chkIs32AllMonths)
        Me.Panel325.Location = New System.Drawing.Point(322, 300)
        Me.Panel325.Name = "Panel325"
        Me.Panel325.Size = New System.Drawing.Size(45, 26)
        Me.Panel325.TabIndex = 284
        '
        'chkIs32AllMonths
        '
        Me.chkIs32AllMonths.AutoSize = True
        Me.chkIs32AllMonths.Enabled = False
        Me.chkIs32AllMonths.Location = New System.Drawing.Point(15, 5)
        Me.chkIs32AllMonths.Name = "chkIs32AllMonths"
        Me.chkIs32AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32AllMonths.TabIndex = 3
        Me.chkIs32AllMonths.UseVisualStyleBackColor = True
        '
        'Panel326
        '
        Me.Panel326.BackColor = System.Drawing.Color.Transparent
        Me.Panel326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel326.Controls.Add(Me.DtpL32_Dob)
        Me.Panel326.Location = New System.Drawing.Point(253, 300)
        Me.Panel326.Name = "Panel326"
        Me.Panel326.Size = New System.Drawing.Size(71, 26)
        Me.Panel326.TabIndex = 283
        '
        'DtpL32_Dob
        '
        Me.DtpL32_Dob.AcceptsReturn = True
        Me.DtpL32_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL32_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL32_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL32_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL32_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL32_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL32_Dob.MaxLength = 10
        Me.DtpL32_Dob.Name = "DtpL32_Dob"
        Me.DtpL32_Dob.ReadOnly = True
        Me.DtpL32_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL32_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL32_Dob.TabIndex = 2
        Me.DtpL32_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel327
        '
        Me.Panel327.BackColor = System.Drawing.Color.Transparent
        Me.Panel327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel327.Controls.Add(Me.txtL32_TIN)
        Me.Panel327.Location = New System.Drawing.Point(183, 300)
        Me.Panel327.Name = "Panel327"
        Me.Panel327.Size = New System.Drawing.Size(72, 26)
        Me.Panel327.TabIndex = 282
        '
        'txtL32_TIN
        '
        Me.txtL32_TIN.AcceptsReturn = True
        Me.txtL32_TIN.BackColor = System.Drawing.Color.White
        Me.txtL32_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL32_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL32_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL32_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL32_TIN.Location = New System.Drawing.Point(2, 5)
        Me.txtL32_TIN.MaxLength = 11
        Me.txtL32_TIN.Name = "txtL32_TIN"
        Me.txtL32_TIN.ReadOnly = True
        Me.txtL32_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL32_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL32_TIN.TabIndex = 1
        Me.txtL32_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel329
        '
        Me.Panel329.BackColor = System.Drawing.Color.Transparent
        Me.Panel329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel329.Controls.Add(Me.chkIs31Nov)
        Me.Panel329.Location = New System.Drawing.Point(677, 275)
        Me.Panel329.Name = "Panel329"
        Me.Panel329.Size = New System.Drawing.Size(33, 26)
        Me.Panel329.TabIndex = 279
        '
        'chkIs31Nov
        '
        Me.chkIs31Nov.AutoSize = True
        Me.chkIs31Nov.Enabled = False
        Me.chkIs31Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Nov.Name = "chkIs31Nov"
        Me.chkIs31Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Nov.TabIndex = 483
        Me.chkIs31Nov.TabStop = False
        Me.chkIs31Nov.UseVisualStyleBackColor = True
        '
        'Panel330
        '
        Me.Panel330.BackColor = System.Drawing.Color.Transparent
        Me.Panel330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel330.Controls.Add(Me.chkIs31Oct)
        Me.Panel330.Location = New System.Drawing.Point(646, 275)
        Me.Panel330.Name = "Panel330"
        Me.Panel330.Size = New System.Drawing.Size(33, 26)
        Me.Panel330.TabIndex = 278
        '
        'chkIs31Oct
        '
        Me.chkIs31Oct.AutoSize = True
        Me.chkIs31Oct.Enabled = False
        Me.chkIs31Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Oct.Name = "chkIs31Oct"
        Me.chkIs31Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Oct.TabIndex = 483
        Me.chkIs31Oct.TabStop = False
        Me.chkIs31Oct.UseVisualStyleBackColor = True
        '
        'Panel331
        '
        Me.Panel331.BackColor = System.Drawing.Color.Transparent
        Me.Panel331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel331.Controls.Add(Me.chkIs31Sep)
        Me.Panel331.Location = New System.Drawing.Point(615, 275)
        Me.Panel331.Name = "Panel331"
        Me.Panel331.Size = New System.Drawing.Size(33, 26)
        Me.Panel331.TabIndex = 277
        '
        'chkIs31Sep
        '
        Me.chkIs31Sep.AutoSize = True
        Me.chkIs31Sep.Enabled = False
        Me.chkIs31Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Sep.Name = "chkIs31Sep"
        Me.chkIs31Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Sep.TabIndex = 483
        Me.chkIs31Sep.TabStop = False
        Me.chkIs31Sep.UseVisualStyleBackColor = True
        '
        'Panel332
        '
        Me.Panel332.BackColor = System.Drawing.Color.Transparent
        Me.Panel332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel332.Controls.Add(Me.chkIs31Aug)
        Me.Panel332.Location = New System.Drawing.Point(584, 275)
        Me.Panel332.Name = "Panel332"
        Me.Panel332.Size = New System.Drawing.Size(33, 26)
        Me.Panel332.TabIndex = 276
        '
        'chkIs31Aug
        '
        Me.chkIs31Aug.AutoSize = True
        Me.chkIs31Aug.Enabled = False
        Me.chkIs31Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Aug.Name = "chkIs31Aug"
        Me.chkIs31Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Aug.TabIndex = 483
        Me.chkIs31Aug.TabStop = False
        Me.chkIs31Aug.UseVisualStyleBackColor = True
        '
        'Panel333
        '
        Me.Panel333.BackColor = System.Drawing.Color.Transparent
        Me.Panel333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel333.Controls.Add(Me.chkIs31Dec)
        Me.Panel333.Location = New System.Drawing.Point(708, 275)
        Me.Panel333.Name = "Panel333"
        Me.Panel333.Size = New System.Drawing.Size(33, 26)
        Me.Panel333.TabIndex = 280
        '
        'chkIs31Dec
        '
        Me.chkIs31Dec.AutoSize = True
        Me.chkIs31Dec.Enabled = False
        Me.chkIs31Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Dec.Name = "chkIs31Dec"
        Me.chkIs31Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Dec.TabIndex = 483
        Me.chkIs31Dec.TabStop = False
        Me.chkIs31Dec.UseVisualStyleBackColor = True
        '
        'Panel334
        '
        Me.Panel334.BackColor = System.Drawing.Color.Transparent
        Me.Panel334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel334.Controls.Add(Me.chkIs31July)
        Me.Panel334.Location = New System.Drawing.Point(553, 275)
        Me.Panel334.Name = "Panel334"
        Me.Panel334.Size = New System.Drawing.Size(33, 26)
        Me.Panel334.TabIndex = 275
        '
        'chkIs31July
        '
        Me.chkIs31July.AutoSize = True
        Me.chkIs31July.Enabled = False
        Me.chkIs31July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31July.Name = "chkIs31July"
        Me.chkIs31July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31July.TabIndex = 483
        Me.chkIs31July.TabStop = False
        Me.chkIs31July.UseVisualStyleBackColor = True
        '
        'Panel335
        '
        Me.Panel335.BackColor = System.Drawing.Color.Transparent
        Me.Panel335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel335.Controls.Add(Me.chkIs31May)
        Me.Panel335.Location = New System.Drawing.Point(490, 275)
        Me.Panel335.Name = "Panel335"
        Me.Panel335.Size = New System.Drawing.Size(33, 26)
        Me.Panel335.TabIndex = 273
        '
        'chkIs31May
        '
        Me.chkIs31May.AutoSize = True
        Me.chkIs31May.Enabled = False
        Me.chkIs31May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31May.Name = "chkIs31May"
        Me.chkIs31May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31May.TabIndex = 483
        Me.chkIs31May.TabStop = False
        Me.chkIs31May.UseVisualStyleBackColor = True
        '
        'Panel336
        '
        Me.Panel336.BackColor = System.Drawing.Color.Transparent
        Me.Panel336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel336.Controls.Add(Me.chkIs31April)
        Me.Panel336.Location = New System.Drawing.Point(459, 275)
        Me.Panel336.Name = "Panel336"
        Me.Panel336.Size = New System.Drawing.Size(33, 26)
        Me.Panel336.TabIndex = 272
        '
        'chkIs31April
        '
        Me.chkIs31April.AutoSize = True
        Me.chkIs31April.Enabled = False
        Me.chkIs31April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31April.Name = "chkIs31April"
        Me.chkIs31April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31April.TabIndex = 483
        Me.chkIs31April.TabStop = False
        Me.chkIs31April.UseVisualStyleBackColor = True
        '
        'Panel337
        '
        Me.Panel337.BackColor = System.Drawing.Color.Transparent
        Me.Panel337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel337.Controls.Add(Me.chkIs31Mar)
        Me.Panel337.Location = New System.Drawing.Point(428, 275)
        Me.Panel337.Name = "Panel337"
        Me.Panel337.Size = New System.Drawing.Size(33, 26)
        Me.Panel337.TabIndex = 271
        '
        'chkIs31Mar
        '
        Me.chkIs31Mar.AutoSize = True
        Me.chkIs31Mar.Enabled = False
        Me.chkIs31Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Mar.Name = "chkIs31Mar"
        Me.chkIs31Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Mar.TabIndex = 483
        Me.chkIs31Mar.TabStop = False
        Me.chkIs31Mar.UseVisualStyleBackColor = True
        '
        'Panel338
        '
        Me.Panel338.BackColor = System.Drawing.Color.Transparent
        Me.Panel338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel338.Controls.Add(Me.chkIs31Feb)
        Me.Panel338.Location = New System.Drawing.Point(397, 275)
        Me.Panel338.Name = "Panel338"
        Me.Panel338.Size = New System.Drawing.Size(33, 26)
        Me.Panel338.TabIndex = 270
        '
        'chkIs31Feb
        '
        Me.chkIs31Feb.AutoSize = True
        Me.chkIs31Feb.Enabled = False
        Me.chkIs31Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Feb.Name = "chkIs31Feb"
        Me.chkIs31Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Feb.TabIndex = 483
        Me.chkIs31Feb.TabStop = False
        Me.chkIs31Feb.UseVisualStyleBackColor = True
        '
        'Panel339
        '
        Me.Panel339.BackColor = System.Drawing.Color.Transparent
        Me.Panel339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel339.Controls.Add(Me.chkIs31June)
        Me.Panel339.Location = New System.Drawing.Point(521, 275)
        Me.Panel339.Name = "Panel339"
        Me.Panel339.Size = New System.Drawing.Size(33, 26)
        Me.Panel339.TabIndex = 274
        '
        'chkIs31June
        '
        Me.chkIs31June.AutoSize = True
        Me.chkIs31June.Enabled = False
        Me.chkIs31June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31June.Name = "chkIs31June"
        Me.chkIs31June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31June.TabIndex = 483
        Me.chkIs31June.TabStop = False
        Me.chkIs31June.UseVisualStyleBackColor = True
        '
        'Panel340
        '
        Me.Panel340.BackColor = System.Drawing.Color.Transparent
        Me.Panel340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel340.Controls.Add(Me.chkIs31Jan)
        Me.Panel340.Location = New System.Drawing.Point(365, 275)
        Me.Panel340.Name = "Panel340"
        Me.Panel340.Size = New System.Drawing.Size(33, 26)
        Me.Panel340.TabIndex = 269
        '
        'chkIs31Jan
        '
        Me.chkIs31Jan.AutoSize = True
        Me.chkIs31Jan.Enabled = False
        Me.chkIs31Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs31Jan.Name = "chkIs31Jan"
        Me.chkIs31Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Jan.TabIndex = 483
        Me.chkIs31Jan.TabStop = False
        Me.chkIs31Jan.UseVisualStyleBackColor = True
        '
        'Panel341
        '
        Me.Panel341.BackColor = System.Drawing.Color.Transparent
        Me.Panel341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel341.Controls.Add(Me.chkIs31AllMonths)
        Me.Panel341.Location = New System.Drawing.Point(322, 275)
        Me.Panel341.Name = "Panel341"
        Me.Panel341.Size = New System.Drawing.Size(45, 26)
        Me.Panel341.TabIndex = 268
        '
        'chkIs31AllMonths
        '
        Me.chkIs31AllMonths.AutoSize = True
        Me.chkIs31AllMonths.Enabled = False
        Me.chkIs31AllMonths.Location = New System.Drawing.Point(15, 5)
        Me.chkIs31AllMonths.Name = "chkIs31AllMonths"
        Me.chkIs31AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31AllMonths.TabIndex = 3
        Me.chkIs31AllMonths.UseVisualStyleBackColor = True
        '
        'Panel342
        '
        Me.Panel342.BackColor = System.Drawing.Color.Transparent
        Me.Panel342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel342.Controls.Add(Me.DtpL31_Dob)
        Me.Panel342.Location = New System.Drawing.Point(253, 275)
        Me.Panel342.Name = "Panel342"
        Me.Panel342.Size = New System.Drawing.Size(71, 26)
        Me.Panel342.TabIndex = 267
        '
        'DtpL31_Dob
        '
        Me.DtpL31_Dob.AcceptsReturn = True
        Me.DtpL31_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL31_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL31_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL31_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL31_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL31_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL31_Dob.MaxLength = 10
        Me.DtpL31_Dob.Name = "DtpL31_Dob"
        Me.DtpL31_Dob.ReadOnly = True
        Me.DtpL31_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL31_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL31_Dob.TabIndex = 2
        Me.DtpL31_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel343
        '
        Me.Panel343.BackColor = System.Drawing.Color.Transparent
        Me.Panel343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel343.Controls.Add(Me.txtL31_TIN)
        Me.Panel343.Location = New System.Drawing.Point(183, 275)
        Me.Panel343.Name = "Panel343"
        Me.Panel343.Size = New System.Drawing.Size(72, 26)
        Me.Panel343.TabIndex = 266
        '
        'txtL31_TIN
        '
        Me.txtL31_TIN.AcceptsReturn = True
        Me.txtL31_TIN.BackColor = System.Drawing.Color.White
        Me.txtL31_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL31_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL31_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL31_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL31_TIN.Location = New System.Drawing.Point(2, 5)
        Me.txtL31_TIN.MaxLength = 11
        Me.txtL31_TIN.Name = "txtL31_TIN"
        Me.txtL31_TIN.ReadOnly = True
        Me.txtL31_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL31_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL31_TIN.TabIndex = 1
        Me.txtL31_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel345
        '
        Me.Panel345.BackColor = System.Drawing.Color.Transparent
        Me.Panel345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel345.Controls.Add(Me.chkIs30Nov)
        Me.Panel345.Location = New System.Drawing.Point(677, 250)
        Me.Panel345.Name = "Panel345"
        Me.Panel345.Size = New System.Drawing.Size(33, 26)
        Me.Panel345.TabIndex = 263
        '
        'chkIs30Nov
        '
        Me.chkIs30Nov.AutoSize = True
        Me.chkIs30Nov.Enabled = False
        Me.chkIs30Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs30Nov.Name = "chkIs30Nov"
        Me.chkIs30Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Nov.TabIndex = 483
        Me.chkIs30Nov.TabStop = False
        Me.chkIs30Nov.UseVisualStyleBackColor = True
        '
        'Panel346
        '
        Me.Panel346.BackColor = System.Drawing.Color.Transparent
        Me.Panel346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel346.Controls.Add(Me.chkIs30Oct)
        Me.Panel346.Location = New System.Drawing.Point(646, 250)
        Me.Panel346.Name = "Panel346"
        Me.Panel346.Size = New System.Drawing.Size(33, 26)
        Me.Panel346.TabIndex = 262
        '
        'chkIs30Oct
        '
        Me.chkIs30Oct.AutoSize = True
        Me.chkIs30Oct.Enabled = False
        Me.chkIs30Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs30Oct.Name = "chkIs30Oct"
        Me.chkIs30Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Oct.TabIndex = 483
        Me.chkIs30Oct.TabStop = False
        Me.chkIs30Oct.UseVisualStyleBackColor = True
        '
        'Panel347
        '
        Me.Panel347.BackColor = System.Drawing.Color.Transparent
        Me.Panel347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel347.Controls.Add(Me.chkIs30Sep)
        Me.Panel347.Location = New System.Drawing.Point(615, 250)
        Me.Panel347.Name = "Panel347"
        Me.Panel347.Size = New System.Drawing.Size(33, 26)
        Me.Panel347.TabIndex = 261
        '
        'chkIs30Sep
        '
        Me.chkIs30Sep.AutoSize = True
        Me.chkIs30Sep.Enabled = False
        Me.chkIs30Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs30Sep.Name = "chkIs30Sep"
        Me.chkIs30Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Sep.TabIndex = 483
        Me.chkIs30Sep.TabStop = False
        Me.chkIs30Sep.UseVisualStyleBackColor = True
        '
        'Panel348
        '
        Me.Panel348.BackColor = System.Drawing.Color.Transparent
        Me.Panel348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel348.Controls.Add(Me.chkIs30Aug)
        Me.Panel348.Location = New System.Drawing.Point(584, 250)
        Me.Panel348.Name = "Panel348"
        Me.Panel348.Size = New System.Drawing.Size(33, 26)
        Me.Panel348.TabIndex = 260
        '
        'chkIs30Aug
        '
        Me.chkIs30Aug.AutoSize = True
        Me.chkIs30Aug.Enabled = False
        Me.chkIs30Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs30Aug.Name = "chkIs30Aug"
        Me.chkIs30Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Aug.TabIndex = 483
        Me.chkIs30Aug.TabStop = False
        Me.chkIs30Aug.UseVisualStyleBackColor = True
        '
        'Panel349
        '
        Me.Panel349.BackColor = System.Drawing.Color.Transparent
        Me.Panel349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel349.Controls.Add(Me.chkIs30Dec)
        Me.Panel349.Location = New System.Drawing.Point(708, 250)
        Me.Panel349.Name = "Panel349"
        Me.Panel349.Size = New System.Drawing.Size(33, 26)
        Me.Panel349.TabIndex = 264
        '
        'chkIs30Dec
        '
        Me.chkIs30Dec.AutoSize = True
        Me.chkIs30Dec.Enabled = False
        Me.chkIs30Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs30Dec.Name = "chkIs30Dec"
        Me.chkIs30Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Dec.TabIndex = 483
        Me.chkIs30Dec.TabStop = False
        Me.chkIs30Dec.UseVisualStyleBackColor = True
        '
        'Panel350
        '
        Me.Panel350.BackColor = System.Drawing.Color.Transparent
        Me.Panel350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel350.Controls.Add(Me.chkIs30July)
        Me.Panel350.Location = New System.Drawing.Point(553, 250)
        Me.Panel350.Name = "Panel350"
        Me.Panel350.Size = New System.Drawing.Size(33, 26)
        Me.Panel350.TabIndex = 259
        '
        'chkIs30July
        '
        Me.chkIs30July.AutoSize = True
        Me.chkIs30July.Enabled = False
        Me.chkIs30July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs30July.Name = "chkIs30July"
        Me.chkIs30July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30July.TabIndex = 483
        Me.chkIs30July.TabStop = False
        Me.chkIs30July.UseVisualStyleBackColor = True
        '
        'Panel351
        '
        Me.Panel351.BackColor = System.Drawing.Color.Transparent
        Me.Panel351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel351.Controls.Add(Me.chkIs30May)
        Me.Panel351.Location = New System.Drawing.Point(490, 250)
        Me.Panel351.Name = "Panel351"
        Me.Panel351.Size = New System.Drawing.Size(33, 26)
        Me.Panel351.TabIndex = 257
        '
        'chkIs30May
        '
        Me.chkIs30May.AutoSize = True
        Me.chkIs30May.Enabled = False
        Me.chkIs30May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs30May.Name = "chkIs30May"
        Me.chkIs30May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30May.TabIndex = 483
        Me.chkIs30May.TabStop = False
        Me.chkIs30May.UseVisualStyleBackColor = True
        '
        'Panel352
        '
        Me.Panel352.BackColor = System.Drawing.Color.Transparent
        Me.Panel352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel352.Controls.Add(Me.chkIs30April)
        Me.Panel352.Location = New System.Drawing.Point(459, 250)
        Me.Panel352.Name = "Panel352"
        Me.Panel352.Size = New System.Drawing.Size(33, 26)
        Me.Panel352.TabIndex = 256
        '
        'chkIs30April
        '
        Me.chkIs30April.AutoSize = True
        Me.chkIs30April.Enabled = False
        Me.chkIs30April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs30April.Name = "chkIs30April"
        Me.chkIs30April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30April.TabIndex = 483
        Me.chkIs30April.TabStop = False
        Me.chkIs30April.UseVisualStyleBackColor = True
        '
        'Panel353
        '
        Me.Panel353.BackColor = System.Drawing.Color.Transparent
        Me.Panel353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel353.Controls.Add(Me.chkIs30Mar)
        Me.Panel353.Location = New System.Drawing.Point(428, 250)
        Me.Panel353.Name = "Panel353"
        Me.Panel353.Size = New System.Drawing.Size(33, 26)
        Me.Panel353.TabIndex = 255
        '
        'chkIs30Mar
        '
        Me.chkIs30Mar.AutoSize = True
        Me.chkIs30Mar.Enabled = False
        Me.chkIs30Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs30Mar.Name = "chkIs30Mar"
        Me.chkIs30Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Mar.TabIndex = 483
        Me.chkIs30Mar.TabStop = False
        Me.chkIs30Mar.UseVisualStyleBackColor = True
        '
        'Panel354
        '
        Me.Panel354.BackColor = System.Drawing.Color.Transparent
        Me.Panel354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel354.Controls.Add(Me.chkIs30Feb)
        Me.Panel354.Location = New System.Drawing.Point(397, 250)
        Me.Panel354.Name = "Panel354"
        Me.Panel354.Size = New System.Drawing.Size(33, 26)
        Me.Panel354.TabIndex = 254
        '
        'chkIs30Feb
        '
        Me.chkIs30Feb.AutoSize = True
        Me.chkIs30Feb.Enabled = False
        Me.chkIs30Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs30Feb.Name = "chkIs30Feb"
        Me.chkIs30Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Feb.TabIndex = 483
        Me.chkIs30Feb.TabStop = False
        Me.chkIs30Feb.UseVisualStyleBackColor = True
        '
        'Panel355
        '
        Me.Panel355.BackColor = System.Drawing.Color.Transparent
        Me.Panel355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel355.Controls.Add(Me.chkIs30June)
        Me.Panel355.Location = New System.Drawing.Point(521, 250)
        Me.Panel355.Name = "Panel355"
        Me.Panel355.Size = New System.Drawing.Size(33, 26)
        Me.Panel355.TabIndex = 258
        '
        'chkIs30June
        '
        Me.chkIs30June.AutoSize = True
        Me.chkIs30June.Enabled = False
        Me.chkIs30June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs30June.Name = "chkIs30June"
        Me.chkIs30June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30June.TabIndex = 483
        Me.chkIs30June.TabStop = False
        Me.chkIs30June.UseVisualStyleBackColor = True
        '
        'Panel356
        '
        Me.Panel356.BackColor = System.Drawing.Color.Transparent
        Me.Panel356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel356.Controls.Add(Me.chkIs30Jan)
        Me.Panel356.Location = New System.Drawing.Point(365, 250)
        Me.Panel356.Name = "Panel356"
        Me.Panel356.Size = New System.Drawing.Size(33, 26)
        Me.Panel356.TabIndex = 253
        '
        'chkIs30Jan
        '
        Me.chkIs30Jan.AutoSize = True
        Me.chkIs30Jan.Enabled = False
        Me.chkIs30Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs30Jan.Name = "chkIs30Jan"
        Me.chkIs30Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Jan.TabIndex = 483
        Me.chkIs30Jan.TabStop = False
        Me.chkIs30Jan.UseVisualStyleBackColor = True
        '
        'Panel357
        '
        Me.Panel357.BackColor = System.Drawing.Color.Transparent
        Me.Panel357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel357.Controls.Add(Me.chkIs30AllMonths)
        Me.Panel357.Location = New System.Drawing.Point(322, 250)
        Me.Panel357.Name = "Panel357"
        Me.Panel357.Size = New System.Drawing.Size(45, 26)
        Me.Panel357.TabIndex = 252
        '
        'chkIs30AllMonths
        '
        Me.chkIs30AllMonths.AutoSize = True
        Me.chkIs30AllMonths.Enabled = False
        Me.chkIs30AllMonths.Location = New System.Drawing.Point(15, 5)
        Me.chkIs30AllMonths.Name = "chkIs30AllMonths"
        Me.chkIs30AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30AllMonths.TabIndex = 3
        Me.chkIs30AllMonths.UseVisualStyleBackColor = True
        '
        'Panel358
        '
        Me.Panel358.BackColor = System.Drawing.Color.Transparent
        Me.Panel358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel358.Controls.Add(Me.DtpL30_Dob)
        Me.Panel358.Location = New System.Drawing.Point(253, 250)
        Me.Panel358.Name = "Panel358"
        Me.Panel358.Size = New System.Drawing.Size(71, 26)
        Me.Panel358.TabIndex = 251
        '
        'DtpL30_Dob
        '
        Me.DtpL30_Dob.AcceptsReturn = True
        Me.DtpL30_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL30_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL30_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL30_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL30_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL30_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL30_Dob.MaxLength = 10
        Me.DtpL30_Dob.Name = "DtpL30_Dob"
        Me.DtpL30_Dob.ReadOnly = True
        Me.DtpL30_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL30_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL30_Dob.TabIndex = 2
        Me.DtpL30_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel359
        '
        Me.Panel359.BackColor = System.Drawing.Color.Transparent
        Me.Panel359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel359.Controls.Add(Me.txtL30_TIN)
        Me.Panel359.Location = New System.Drawing.Point(183, 250)
        Me.Panel359.Name = "Panel359"
        Me.Panel359.Size = New System.Drawing.Size(72, 26)
        Me.Panel359.TabIndex = 250
        '
        'txtL30_TIN
        '
        Me.txtL30_TIN.AcceptsReturn = True
        Me.txtL30_TIN.BackColor = System.Drawing.Color.White
        Me.txtL30_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL30_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL30_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL30_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL30_TIN.Location = New System.Drawing.Point(2, 5)
        Me.txtL30_TIN.MaxLength = 11
        Me.txtL30_TIN.Name = "txtL30_TIN"
        Me.txtL30_TIN.ReadOnly = True
        Me.txtL30_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL30_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL30_TIN.TabIndex = 1
        Me.txtL30_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel361
        '
        Me.Panel361.BackColor = System.Drawing.Color.Transparent
        Me.Panel361.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel361.Controls.Add(Me.chkIs29Nov)
        Me.Panel361.Location = New System.Drawing.Point(677, 225)
        Me.Panel361.Name = "Panel361"
        Me.Panel361.Size = New System.Drawing.Size(33, 26)
        Me.Panel361.TabIndex = 247
        '
        'chkIs29Nov
        '
        Me.chkIs29Nov.AutoSize = True
        Me.chkIs29Nov.Enabled = False
        Me.chkIs29Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29Nov.Name = "chkIs29Nov"
        Me.chkIs29Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Nov.TabIndex = 483
        Me.chkIs29Nov.TabStop = False
        Me.chkIs29Nov.UseVisualStyleBackColor = True
        '
        'Panel362
        '
        Me.Panel362.BackColor = System.Drawing.Color.Transparent
        Me.Panel362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel362.Controls.Add(Me.chkIs29Oct)
        Me.Panel362.Location = New System.Drawing.Point(646, 225)
        Me.Panel362.Name = "Panel362"
        Me.Panel362.Size = New System.Drawing.Size(33, 26)
        Me.Panel362.TabIndex = 246
        '
        'chkIs29Oct
        '
        Me.chkIs29Oct.AutoSize = True
        Me.chkIs29Oct.Enabled = False
        Me.chkIs29Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29Oct.Name = "chkIs29Oct"
        Me.chkIs29Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Oct.TabIndex = 483
        Me.chkIs29Oct.TabStop = False
        Me.chkIs29Oct.UseVisualStyleBackColor = True
        '
        'Panel363
        '
        Me.Panel363.BackColor = System.Drawing.Color.Transparent
        Me.Panel363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel363.Controls.Add(Me.chkIs29Sep)
        Me.Panel363.Location = New System.Drawing.Point(615, 225)
        Me.Panel363.Name = "Panel363"
        Me.Panel363.Size = New System.Drawing.Size(33, 26)
        Me.Panel363.TabIndex = 245
        '
        'chkIs29Sep
        '
        Me.chkIs29Sep.AutoSize = True
        Me.chkIs29Sep.Enabled = False
        Me.chkIs29Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29Sep.Name = "chkIs29Sep"
        Me.chkIs29Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Sep.TabIndex = 483
        Me.chkIs29Sep.TabStop = False
        Me.chkIs29Sep.UseVisualStyleBackColor = True
        '
        'Panel364
        '
        Me.Panel364.BackColor = System.Drawing.Color.Transparent
        Me.Panel364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel364.Controls.Add(Me.chkIs29Aug)
        Me.Panel364.Location = New System.Drawing.Point(584, 225)
        Me.Panel364.Name = "Panel364"
        Me.Panel364.Size = New System.Drawing.Size(33, 26)
        Me.Panel364.TabIndex = 244
        '
        'chkIs29Aug
        '
        Me.chkIs29Aug.AutoSize = True
        Me.chkIs29Aug.Enabled = False
        Me.chkIs29Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29Aug.Name = "chkIs29Aug"
        Me.chkIs29Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Aug.TabIndex = 483
        Me.chkIs29Aug.TabStop = False
        Me.chkIs29Aug.UseVisualStyleBackColor = True
        '
        'Panel365
        '
        Me.Panel365.BackColor = System.Drawing.Color.Transparent
        Me.Panel365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel365.Controls.Add(Me.chkIs29Dec)
        Me.Panel365.Location = New System.Drawing.Point(708, 225)
        Me.Panel365.Name = "Panel365"
        Me.Panel365.Size = New System.Drawing.Size(33, 26)
        Me.Panel365.TabIndex = 248
        '
        'chkIs29Dec
        '
        Me.chkIs29Dec.AutoSize = True
        Me.chkIs29Dec.Enabled = False
        Me.chkIs29Dec.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29Dec.Name = "chkIs29Dec"
        Me.chkIs29Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Dec.TabIndex = 483
        Me.chkIs29Dec.TabStop = False
        Me.chkIs29Dec.UseVisualStyleBackColor = True
        '
        'Panel366
        '
        Me.Panel366.BackColor = System.Drawing.Color.Transparent
        Me.Panel366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel366.Controls.Add(Me.chkIs29July)
        Me.Panel366.Location = New System.Drawing.Point(553, 225)
        Me.Panel366.Name = "Panel366"
        Me.Panel366.Size = New System.Drawing.Size(33, 26)
        Me.Panel366.TabIndex = 243
        '
        'chkIs29July
        '
        Me.chkIs29July.AutoSize = True
        Me.chkIs29July.Enabled = False
        Me.chkIs29July.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29July.Name = "chkIs29July"
        Me.chkIs29July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29July.TabIndex = 483
        Me.chkIs29July.TabStop = False
        Me.chkIs29July.UseVisualStyleBackColor = True
        '
        'Panel367
        '
        Me.Panel367.BackColor = System.Drawing.Color.Transparent
        Me.Panel367.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel367.Controls.Add(Me.chkIs29May)
        Me.Panel367.Location = New System.Drawing.Point(490, 225)
        Me.Panel367.Name = "Panel367"
        Me.Panel367.Size = New System.Drawing.Size(33, 26)
        Me.Panel367.TabIndex = 241
        '
        'chkIs29May
        '
        Me.chkIs29May.AutoSize = True
        Me.chkIs29May.Enabled = False
        Me.chkIs29May.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29May.Name = "chkIs29May"
        Me.chkIs29May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29May.TabIndex = 483
        Me.chkIs29May.TabStop = False
        Me.chkIs29May.UseVisualStyleBackColor = True
        '
        'Panel368
        '
        Me.Panel368.BackColor = System.Drawing.Color.Transparent
        Me.Panel368.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel368.Controls.Add(Me.chkIs29April)
        Me.Panel368.Location = New System.Drawing.Point(459, 225)
        Me.Panel368.Name = "Panel368"
        Me.Panel368.Size = New System.Drawing.Size(33, 26)
        Me.Panel368.TabIndex = 240
        '
        'chkIs29April
        '
        Me.chkIs29April.AutoSize = True
        Me.chkIs29April.Enabled = False
        Me.chkIs29April.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29April.Name = "chkIs29April"
        Me.chkIs29April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29April.TabIndex = 483
        Me.chkIs29April.TabStop = False
        Me.chkIs29April.UseVisualStyleBackColor = True
        '
        'Panel369
        '
        Me.Panel369.BackColor = System.Drawing.Color.Transparent
        Me.Panel369.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel369.Controls.Add(Me.chkIs29Mar)
        Me.Panel369.Location = New System.Drawing.Point(428, 225)
        Me.Panel369.Name = "Panel369"
        Me.Panel369.Size = New System.Drawing.Size(33, 26)
        Me.Panel369.TabIndex = 239
        '
        'chkIs29Mar
        '
        Me.chkIs29Mar.AutoSize = True
        Me.chkIs29Mar.Enabled = False
        Me.chkIs29Mar.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29Mar.Name = "chkIs29Mar"
        Me.chkIs29Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Mar.TabIndex = 483
        Me.chkIs29Mar.TabStop = False
        Me.chkIs29Mar.UseVisualStyleBackColor = True
        '
        'Panel370
        '
        Me.Panel370.BackColor = System.Drawing.Color.Transparent
        Me.Panel370.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel370.Controls.Add(Me.chkIs29Feb)
        Me.Panel370.Location = New System.Drawing.Point(397, 225)
        Me.Panel370.Name = "Panel370"
        Me.Panel370.Size = New System.Drawing.Size(33, 26)
        Me.Panel370.TabIndex = 238
        '
        'chkIs29Feb
        '
        Me.chkIs29Feb.AutoSize = True
        Me.chkIs29Feb.Enabled = False
        Me.chkIs29Feb.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29Feb.Name = "chkIs29Feb"
        Me.chkIs29Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Feb.TabIndex = 483
        Me.chkIs29Feb.TabStop = False
        Me.chkIs29Feb.UseVisualStyleBackColor = True
        '
        'Panel371
        '
        Me.Panel371.BackColor = System.Drawing.Color.Transparent
        Me.Panel371.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel371.Controls.Add(Me.chkIs29June)
        Me.Panel371.Location = New System.Drawing.Point(521, 225)
        Me.Panel371.Name = "Panel371"
        Me.Panel371.Size = New System.Drawing.Size(33, 26)
        Me.Panel371.TabIndex = 242
        '
        'chkIs29June
        '
        Me.chkIs29June.AutoSize = True
        Me.chkIs29June.Enabled = False
        Me.chkIs29June.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29June.Name = "chkIs29June"
        Me.chkIs29June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29June.TabIndex = 483
        Me.chkIs29June.TabStop = False
        Me.chkIs29June.UseVisualStyleBackColor = True
        '
        'Panel372
        '
        Me.Panel372.BackColor = System.Drawing.Color.Transparent
        Me.Panel372.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel372.Controls.Add(Me.chkIs29Jan)
        Me.Panel372.Location = New System.Drawing.Point(365, 225)
        Me.Panel372.Name = "Panel372"
        Me.Panel372.Size = New System.Drawing.Size(33, 26)
        Me.Panel372.TabIndex = 237
        '
        'chkIs29Jan
        '
        Me.chkIs29Jan.AutoSize = True
        Me.chkIs29Jan.Enabled = False
        Me.chkIs29Jan.Location = New System.Drawing.Point(10, 5)
        Me.chkIs29Jan.Name = "chkIs29Jan"
        Me.chkIs29Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Jan.TabIndex = 483
        Me.chkIs29Jan.TabStop = False
        Me.chkIs29Jan.UseVisualStyleBackColor = True
        '
        'Panel373
        '
        Me.Panel373.BackColor = System.Drawing.Color.Transparent
        Me.Panel373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel373.Controls.Add(Me.chkIs29AllMonths)
        Me.Panel373.Location = New System.Drawing.Point(322, 225)
        Me.Panel373.Name = "Panel373"
        Me.Panel373.Size = New System.Drawing.Size(45, 26)
        Me.Panel373.TabIndex = 236
        '
        'chkIs29AllMonths
        '
        Me.chkIs29AllMonths.AutoSize = True
        Me.chkIs29AllMonths.Enabled = False
        Me.chkIs29AllMonths.Location = New System.Drawing.Point(15, 5)
        Me.chkIs29AllMonths.Name = "chkIs29AllMonths"
        Me.chkIs29AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29AllMonths.TabIndex = 3
        Me.chkIs29AllMonths.UseVisualStyleBackColor = True
        '
        'Panel374
        '
        Me.Panel374.BackColor = System.Drawing.Color.Transparent
        Me.Panel374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel374.Controls.Add(Me.DtpL29_Dob)
        Me.Panel374.Location = New System.Drawing.Point(253, 225)
        Me.Panel374.Name = "Panel374"
        Me.Panel374.Size = New System.Drawing.Size(71, 26)
        Me.Panel374.TabIndex = 235
        '
        'DtpL29_Dob
        '
        Me.DtpL29_Dob.AcceptsReturn = True
        Me.DtpL29_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL29_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL29_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL29_Dob.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.DtpL29_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL29_Dob.Location = New System.Drawing.Point(2, 5)
        Me.DtpL29_Dob.MaxLength = 10
        Me.DtpL29_Dob.Name = "DtpL29_Dob"
        Me.DtpL29_Dob.ReadOnly = True
        Me.DtpL29_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL29_Dob.Size = New System.Drawing.Size(64, 13)
        Me.DtpL29_Dob.TabIndex = 2
        Me.DtpL29_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel375
        '
        Me.Panel375.BackColor = System.Drawing.Color.Transparent
        Me.Panel375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel375.Controls.Add(Me.txtL29_TIN)
        Me.Panel375.Location = New System.Drawing.Point(183, 225)
        Me.Panel375.Name = "Panel375"
        Me.Panel375.Size = New System.Drawing.Size(72, 26)
        Me.Panel375.TabIndex = 234
        '
        'txtL29_TIN
        '
        Me.txtL29_TIN.AcceptsReturn = True
        Me.txtL29_TIN.BackColor = System.Drawing.Color.White
        Me.txtL29_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL29_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL29_TIN.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL29_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL29_TIN.Location = New System.Drawing.Point(2, 5)
        Me.txtL29_TIN.MaxLength = 11
        Me.txtL29_TIN.Name = "txtL29_TIN"
        Me.txtL29_TIN.ReadOnly = True
        Me.txtL29_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL29_TIN.Size = New System.Drawing.Size(66, 13)
        Me.txtL29_TIN.TabIndex = 1
        Me.txtL29_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label93.Location = New System.Drawing.Point(4, 2)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(162, 15)
        Me.Label93.TabIndex = 2005
        Me.Label93.Text = "Part III:  Covered Individuals"
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.Transparent
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Controls.Add(Me.chkIs28Nov)
        Me.Panel52.Location = New System.Drawing.Point(677, 200)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(33, 26)
        Me.Panel52.TabIndex = 231
        '
        'chkIs28Nov
        '
        Me.chkIs28Nov.AutoSize = True
        Me.chkIs28Nov.Enabled = False
        Me.chkIs28Nov.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Nov.Name = "chkIs28Nov"
        Me.chkIs28Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Nov.TabIndex = 483
        Me.chkIs28Nov.TabStop = False
        Me.chkIs28Nov.UseVisualStyleBackColor = True
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.Transparent
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel53.Controls.Add(Me.chkIs28Oct)
        Me.Panel53.Location = New System.Drawing.Point(646, 200)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(33, 26)
        Me.Panel53.TabIndex = 230
        '
        'chkIs28Oct
        '
        Me.chkIs28Oct.AutoSize = True
        Me.chkIs28Oct.Enabled = False
        Me.chkIs28Oct.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Oct.Name = "chkIs28Oct"
        Me.chkIs28Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Oct.TabIndex = 483
        Me.chkIs28Oct.TabStop = False
        Me.chkIs28Oct.UseVisualStyleBackColor = True
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.Transparent
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Controls.Add(Me.chkIs28Sep)
        Me.Panel54.Location = New System.Drawing.Point(615, 200)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(33, 26)
        Me.Panel54.TabIndex = 229
        '
        'chkIs28Sep
        '
        Me.chkIs28Sep.AutoSize = True
        Me.chkIs28Sep.Enabled = False
        Me.chkIs28Sep.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Sep.Name = "chkIs28Sep"
        Me.chkIs28Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Sep.TabIndex = 483
        Me.chkIs28Sep.TabStop = False
        Me.chkIs28Sep.UseVisualStyleBackColor = True
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.Transparent
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Controls.Add(Me.chkIs28Aug)
        Me.Panel55.Location = New System.Drawing.Point(584, 200)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(33, 26)
        Me.Panel55.TabIndex = 228
        '
        'chkIs28Aug
        '
        Me.chkIs28Aug.AutoSize = True
        Me.chkIs28Aug.Enabled = False
        Me.chkIs28Aug.Location = New System.Drawing.Point(10, 5)
        Me.chkIs28Aug.Name = "chkIs28Aug"
        Me.chkIs28Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Aug.TabIndex = 483
        Me.chkIs28Aug.TabStop = False
        Me.chkIs28Aug.UseVisualStyleBackColor = True
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.Transparent
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Controls.Add(Me.chkIs28Dec)
        Me.Panel56.Location = New System.Drawing.Point(708, 200)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(33, 26)
        Me.Panel56.TabIndex = 232
    End Sub

End Class
