Partial Class IrsFormW2CUc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'Panel92
        '
        Me.Panel92.BackColor = System.Drawing.Color.Transparent
        Me.Panel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel92.Controls.Add(Me.Label240)
        Me.Panel92.Controls.Add(Me.Label241)
        Me.Panel92.Controls.Add(Me.txtYearCorrected)
        Me.Panel92.Controls.Add(Me.Label242)
        Me.Panel92.Location = New System.Drawing.Point(287, 6)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(279, 33)
        Me.Panel92.TabIndex = 1741
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label240.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label240.Location = New System.Drawing.Point(1, 1)
        Me.Label240.Name = "Label240"
        Me.Label240.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label240.Size = New System.Drawing.Size(13, 14)
        Me.Label240.TabIndex = 1410
        Me.Label240.Text = "c"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label241.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label241.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label241.Location = New System.Drawing.Point(15, 0)
        Me.Label241.Name = "Label241"
        Me.Label241.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label241.Size = New System.Drawing.Size(102, 14)
        Me.Label241.TabIndex = 399
        Me.Label241.Text = "Tax year/Form corrected"
        '
        'txtYearCorrected
        '
        Me.txtYearCorrected.AcceptsReturn = True
        Me.txtYearCorrected.BackColor = System.Drawing.Color.White
        Me.txtYearCorrected.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtYearCorrected.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYearCorrected.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtYearCorrected.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtYearCorrected.Location = New System.Drawing.Point(16, 14)
        Me.txtYearCorrected.MaxLength = 4
        Me.txtYearCorrected.Name = "txtYearCorrected"
        Me.txtYearCorrected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYearCorrected.Size = New System.Drawing.Size(40, 14)
        Me.txtYearCorrected.TabIndex = 0
        Me.txtYearCorrected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label242.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Label242.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label242.Location = New System.Drawing.Point(60, 14)
        Me.Label242.Name = "Label242"
        Me.Label242.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label242.Size = New System.Drawing.Size(40, 14)
        Me.Label242.TabIndex = 399
        Me.Label242.Text = "/ W-2"
        '
        'Panel93
        '
        Me.Panel93.BackColor = System.Drawing.Color.Transparent
        Me.Panel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel93.Controls.Add(Me.Label243)
        Me.Panel93.Controls.Add(Me.Label244)
        Me.Panel93.Controls.Add(Me.txtRecipientSSN)
        Me.Panel93.Location = New System.Drawing.Point(287, 38)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(279, 33)
        Me.Panel93.TabIndex = 1742
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.Transparent
        Me.Label243.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label243.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label243.Location = New System.Drawing.Point(1, 1)
        Me.Label243.Name = "Label243"
        Me.Label243.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label243.Size = New System.Drawing.Size(13, 14)
        Me.Label243.TabIndex = 1410
        Me.Label243.Text = "d"
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label244.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label244.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label244.Location = New System.Drawing.Point(15, 0)
        Me.Label244.Name = "Label244"
        Me.Label244.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label244.Size = New System.Drawing.Size(98, 14)
        Me.Label244.TabIndex = 399
        Me.Label244.Text = "Employee's correct SSN"
        '
        'txtRecipientSSN
        '
        Me.txtRecipientSSN.AcceptsReturn = True
        Me.txtRecipientSSN.BackColor = System.Drawing.Color.White
        Me.txtRecipientSSN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientSSN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientSSN.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientSSN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientSSN.Location = New System.Drawing.Point(16, 14)
        Me.txtRecipientSSN.MaxLength = 11
        Me.txtRecipientSSN.Name = "txtRecipientSSN"
        Me.txtRecipientSSN.ReadOnly = True
        Me.txtRecipientSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientSSN.Size = New System.Drawing.Size(110, 14)
        Me.txtRecipientSSN.TabIndex = 0
        Me.txtRecipientSSN.TabStop = False
        Me.txtRecipientSSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel94
        '
        Me.Panel94.BackColor = System.Drawing.Color.Transparent
        Me.Panel94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel94.Controls.Add(Me.Label245)
        Me.Panel94.Controls.Add(Me.Label246)
        Me.Panel94.Controls.Add(Me.chkIsCorrectedSsnName)
        Me.Panel94.Controls.Add(Me.Label247)
        Me.Panel94.Location = New System.Drawing.Point(287, 70)
        Me.Panel94.Name = "Panel94"
        Me.Panel94.Size = New System.Drawing.Size(279, 32)
        Me.Panel94.TabIndex = 1743
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.Transparent
        Me.Label245.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label245.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label245.Location = New System.Drawing.Point(1, 1)
        Me.Label245.Name = "Label245"
        Me.Label245.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label245.Size = New System.Drawing.Size(13, 14)
        Me.Label245.TabIndex = 1410
        Me.Label245.Text = "e"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.BackColor = System.Drawing.Color.Transparent
        Me.Label246.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label246.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label246.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label246.Location = New System.Drawing.Point(15, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label246.Size = New System.Drawing.Size(111, 14)
        Me.Label246.TabIndex = 399
        Me.Label246.Text = "Corrected SSN and/or name"
        '
        'chkIsCorrectedSsnName
        '
        Me.chkIsCorrectedSsnName.AutoSize = True
        Me.chkIsCorrectedSsnName.Location = New System.Drawing.Point(17, 15)
        Me.chkIsCorrectedSsnName.Name = "chkIsCorrectedSsnName"
        Me.chkIsCorrectedSsnName.Size = New System.Drawing.Size(15, 14)
        Me.chkIsCorrectedSsnName.TabIndex = 0
        Me.chkIsCorrectedSsnName.UseVisualStyleBackColor = True
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.Color.Transparent
        Me.Label247.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label247.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label247.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label247.Location = New System.Drawing.Point(34, 15)
        Me.Label247.Name = "Label247"
        Me.Label247.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label247.Size = New System.Drawing.Size(206, 14)
        Me.Label247.TabIndex = 399
        Me.Label247.Text = "(check this box if box f or box g is completed)"
        '
        'Panel95
        '
        Me.Panel95.BackColor = System.Drawing.Color.Transparent
        Me.Panel95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel95.Controls.Add(Me.Label248)
        Me.Panel95.Controls.Add(Me.Label249)
        Me.Panel95.Controls.Add(Me.txtPreviousSSN)
        Me.Panel95.Location = New System.Drawing.Point(287, 120)
        Me.Panel95.Name = "Panel95"
        Me.Panel95.Size = New System.Drawing.Size(279, 33)
        Me.Panel95.TabIndex = 1744
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.Color.Transparent
        Me.Label248.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label248.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label248.Location = New System.Drawing.Point(1, 1)
        Me.Label248.Name = "Label248"
        Me.Label248.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label248.Size = New System.Drawing.Size(13, 14)
        Me.Label248.TabIndex = 1410
        Me.Label248.Text = "f"
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.BackColor = System.Drawing.Color.Transparent
        Me.Label249.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label249.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label249.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label249.Location = New System.Drawing.Point(15, 0)
        Me.Label249.Name = "Label249"
        Me.Label249.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label249.Size = New System.Drawing.Size(150, 14)
        Me.Label249.TabIndex = 399
        Me.Label249.Text = "Employee's previously reported SSN"
        '
        'txtPreviousSSN
        '
        Me.txtPreviousSSN.AcceptsReturn = True
        Me.txtPreviousSSN.BackColor = System.Drawing.Color.White
        Me.txtPreviousSSN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPreviousSSN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPreviousSSN.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtPreviousSSN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPreviousSSN.Location = New System.Drawing.Point(16, 14)
        Me.txtPreviousSSN.MaxLength = 11
        Me.txtPreviousSSN.Name = "txtPreviousSSN"
        Me.txtPreviousSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPreviousSSN.Size = New System.Drawing.Size(110, 14)
        Me.txtPreviousSSN.TabIndex = 0
        Me.txtPreviousSSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel96
        '
        Me.Panel96.BackColor = System.Drawing.Color.Transparent
        Me.Panel96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel96.Controls.Add(Me.Label250)
        Me.Panel96.Controls.Add(Me.Label251)
        Me.Panel96.Controls.Add(Me.txtPreviousName)
        Me.Panel96.Location = New System.Drawing.Point(287, 152)
        Me.Panel96.Name = "Panel96"
        Me.Panel96.Size = New System.Drawing.Size(279, 33)
        Me.Panel96.TabIndex = 1745
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.Color.Transparent
        Me.Label250.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label250.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label250.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label250.Location = New System.Drawing.Point(1, 1)
        Me.Label250.Name = "Label250"
        Me.Label250.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label250.Size = New System.Drawing.Size(13, 14)
        Me.Label250.TabIndex = 1410
        Me.Label250.Text = "g"
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.BackColor = System.Drawing.Color.Transparent
        Me.Label251.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label251.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label251.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label251.Location = New System.Drawing.Point(15, 0)
        Me.Label251.Name = "Label251"
        Me.Label251.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label251.Size = New System.Drawing.Size(154, 14)
        Me.Label251.TabIndex = 399
        Me.Label251.Text = "Employee's previously reported name"
        '
        'txtPreviousName
        '
        Me.txtPreviousName.AcceptsReturn = True
        Me.txtPreviousName.BackColor = System.Drawing.Color.White
        Me.txtPreviousName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPreviousName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPreviousName.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtPreviousName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPreviousName.Location = New System.Drawing.Point(16, 14)
        Me.txtPreviousName.MaxLength = 40
        Me.txtPreviousName.Name = "txtPreviousName"
        Me.txtPreviousName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPreviousName.Size = New System.Drawing.Size(255, 14)
        Me.txtPreviousName.TabIndex = 0
        '
        'Panel97
        '
        Me.Panel97.BackColor = System.Drawing.Color.Transparent
        Me.Panel97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel97.Controls.Add(Me.Label252)
        Me.Panel97.Controls.Add(Me.Label253)
        Me.Panel97.Controls.Add(Me.Label254)
        Me.Panel97.Controls.Add(Me.Label255)
        Me.Panel97.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel97.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel97.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel97.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel97.Location = New System.Drawing.Point(6, 152)
        Me.Panel97.Name = "Panel97"
        Me.Panel97.Size = New System.Drawing.Size(282, 40)
        Me.Panel97.TabIndex = 1746
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.Transparent
        Me.Label252.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label252.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label252.Location = New System.Drawing.Point(1, 1)
        Me.Label252.Name = "Label252"
        Me.Label252.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label252.Size = New System.Drawing.Size(13, 14)
        Me.Label252.TabIndex = 1410
        Me.Label252.Text = "h"
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.BackColor = System.Drawing.Color.Transparent
        Me.Label253.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label253.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label253.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label253.Location = New System.Drawing.Point(15, 0)
        Me.Label253.Name = "Label253"
        Me.Label253.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label253.Size = New System.Drawing.Size(145, 14)
        Me.Label253.TabIndex = 399
        Me.Label253.Text = "Employee's first name and initial"
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.BackColor = System.Drawing.Color.Transparent
        Me.Label254.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label254.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label254.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label254.Location = New System.Drawing.Point(150, 0)
        Me.Label254.Name = "Label254"
        Me.Label254.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label254.Size = New System.Drawing.Size(42, 14)
        Me.Label254.TabIndex = 399
        Me.Label254.Text = "Last name"
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.BackColor = System.Drawing.Color.Transparent
        Me.Label255.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label255.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label255.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label255.Location = New System.Drawing.Point(248, 0)
        Me.Label255.Name = "Label255"
        Me.Label255.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label255.Size = New System.Drawing.Size(25, 14)
        Me.Label255.TabIndex = 399
        Me.Label255.Text = "Suff."
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.AcceptsReturn = True
        Me.txtRecipientNameFirst.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameFirst.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameFirst.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(7, 20)
        Me.txtRecipientNameFirst.MaxLength = 40
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(110, 14)
        Me.txtRecipientNameFirst.TabIndex = 0
        Me.txtRecipientNameFirst.TabStop = False
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.AcceptsReturn = True
        Me.txtRecipientNameMiddleInitial.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameMiddleInitial.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameMiddleInitial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(120, 20)
        Me.txtRecipientNameMiddleInitial.MaxLength = 1
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(20, 14)
        Me.txtRecipientNameMiddleInitial.TabIndex = 0
        Me.txtRecipientNameMiddleInitial.TabStop = False
        Me.txtRecipientNameMiddleInitial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.AcceptsReturn = True
        Me.txtRecipientNameLast.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameLast.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameLast.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(143, 20)
        Me.txtRecipientNameLast.MaxLength = 40
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(100, 14)
        Me.txtRecipientNameLast.TabIndex = 0
        Me.txtRecipientNameLast.TabStop = False
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.AcceptsReturn = True
        Me.txtRecipientNameSuffix.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameSuffix.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameSuffix.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(246, 20)
        Me.txtRecipientNameSuffix.MaxLength = 3
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(28, 14)
        Me.txtRecipientNameSuffix.TabIndex = 0
        Me.txtRecipientNameSuffix.TabStop = False
        Me.txtRecipientNameSuffix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel98
        '
        Me.Panel98.BackColor = System.Drawing.Color.Transparent
        Me.Panel98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel98.Controls.Add(Me.Label256)
        Me.Panel98.Controls.Add(Me.Label257)
        Me.Panel98.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel98.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel98.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel98.Location = New System.Drawing.Point(6, 191)
        Me.Panel98.Name = "Panel98"
        Me.Panel98.Size = New System.Drawing.Size(282, 75)
        Me.Panel98.TabIndex = 1747
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.Transparent
        Me.Label256.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label256.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label256.Location = New System.Drawing.Point(1, 1)
        Me.Label256.Name = "Label256"
        Me.Label256.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label256.Size = New System.Drawing.Size(13, 14)
        Me.Label256.TabIndex = 1410
        Me.Label256.Text = "i"
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label257.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label257.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label257.Location = New System.Drawing.Point(15, 0)
        Me.Label257.Name = "Label257"
        Me.Label257.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label257.Size = New System.Drawing.Size(137, 14)
        Me.Label257.TabIndex = 399
        Me.Label257.Text = "Employee's address and ZIP code"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.AcceptsReturn = True
        Me.txtRecipientAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(7, 20)
        Me.txtRecipientAddressLine1.MaxLength = 0
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(265, 14)
        Me.txtRecipientAddressLine1.TabIndex = 0
        Me.txtRecipientAddressLine1.TabStop = False
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.AcceptsReturn = True
        Me.txtRecipientAddressLine2.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(7, 36)
        Me.txtRecipientAddressLine2.MaxLength = 0
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(265, 14)
        Me.txtRecipientAddressLine2.TabIndex = 0
        Me.txtRecipientAddressLine2.TabStop = False
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.AcceptsReturn = True
        Me.txtRecipientAddressCityStateZip.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(7, 52)
        Me.txtRecipientAddressCityStateZip.MaxLength = 0
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(265, 14)
        Me.txtRecipientAddressCityStateZip.TabIndex = 0
        Me.txtRecipientAddressCityStateZip.TabStop = False
        Me.Panel74.Controls.Add(Me.Label258)
        Me.Panel74.Controls.Add(Me.txtAmtStateWages2Correct)
        Me.Panel74.Controls.Add(Me.Label259)
        Me.Panel74.Controls.Add(Me.Label260)
        Me.Panel74.Location = New System.Drawing.Point(483, 106)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(159, 33)
        Me.Panel74.TabIndex = 1801
        Me.Panel74.TabStop = True
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.Color.Transparent
        Me.Label258.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label258.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label258.Location = New System.Drawing.Point(2, 15)
        Me.Label258.Name = "Label258"
        Me.Label258.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label258.Size = New System.Drawing.Size(14, 14)
        Me.Label258.TabIndex = 479
        Me.Label258.Text = "$"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateWages2Correct
        '
        Me.txtAmtStateWages2Correct.AcceptsReturn = True
        Me.txtAmtStateWages2Correct.BackColor = System.Drawing.Color.White
        Me.txtAmtStateWages2Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateWages2Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateWages2Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateWages2Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateWages2Correct.Location = New System.Drawing.Point(18, 15)
        Me.txtAmtStateWages2Correct.MaxLength = 12
        Me.txtAmtStateWages2Correct.Name = "txtAmtStateWages2Correct"
        Me.txtAmtStateWages2Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateWages2Correct.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateWages2Correct.TabIndex = 0
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.BackColor = System.Drawing.Color.Transparent
        Me.Label259.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label259.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label259.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label259.Location = New System.Drawing.Point(18, -1)
        Me.Label259.Name = "Label259"
        Me.Label259.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label259.Size = New System.Drawing.Size(107, 14)
        Me.Label259.TabIndex = 399
        Me.Label259.Text = "State wages, tips, etc. "
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.Transparent
        Me.Label260.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label260.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label260.Location = New System.Drawing.Point(0, -1)
        Me.Label260.Name = "Label260"
        Me.Label260.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label260.Size = New System.Drawing.Size(22, 14)
        Me.Label260.TabIndex = 475
        Me.Label260.Text = "16"
        '
        'Panel75
        '
        Me.Panel75.BackColor = System.Drawing.Color.Transparent
        Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel75.Controls.Add(Me.txtStateId2Correct)
        Me.Panel75.Controls.Add(Me.Label261)
        Me.Panel75.Controls.Add(Me.Label262)
        Me.Panel75.Location = New System.Drawing.Point(483, 74)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(159, 33)
        Me.Panel75.TabIndex = 1797
        Me.Panel75.TabStop = True
        '
        'txtStateId2Correct
        '
        Me.txtStateId2Correct.AcceptsReturn = True
        Me.txtStateId2Correct.BackColor = System.Drawing.Color.White
        Me.txtStateId2Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateId2Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateId2Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateId2Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateId2Correct.Location = New System.Drawing.Point(18, 15)
        Me.txtStateId2Correct.MaxLength = 20
        Me.txtStateId2Correct.Name = "txtStateId2Correct"
        Me.txtStateId2Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId2Correct.Size = New System.Drawing.Size(125, 14)
        Me.txtStateId2Correct.TabIndex = 0
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.Transparent
        Me.Label261.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label261.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label261.Location = New System.Drawing.Point(0, -1)
        Me.Label261.Name = "Label261"
        Me.Label261.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label261.Size = New System.Drawing.Size(20, 14)
        Me.Label261.TabIndex = 475
        Me.Label261.Text = "15"
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.BackColor = System.Drawing.Color.Transparent
        Me.Label262.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label262.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label262.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label262.Location = New System.Drawing.Point(18, -1)
        Me.Label262.Name = "Label262"
        Me.Label262.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label262.Size = New System.Drawing.Size(115, 14)
        Me.Label262.TabIndex = 399
        Me.Label262.Text = "Employer's state ID number"
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.Transparent
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Controls.Add(Me.txtStateCode2Correct)
        Me.Panel76.Controls.Add(Me.Label263)
        Me.Panel76.Controls.Add(Me.Label264)
        Me.Panel76.Location = New System.Drawing.Point(483, 42)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(159, 33)
        Me.Panel76.TabIndex = 1793
        Me.Panel76.TabStop = True
        '
        'txtStateCode2Correct
        '
        Me.txtStateCode2Correct.AcceptsReturn = True
        Me.txtStateCode2Correct.BackColor = System.Drawing.Color.White
        Me.txtStateCode2Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateCode2Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateCode2Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateCode2Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateCode2Correct.Location = New System.Drawing.Point(18, 15)
        Me.txtStateCode2Correct.MaxLength = 2
        Me.txtStateCode2Correct.Name = "txtStateCode2Correct"
        Me.txtStateCode2Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateCode2Correct.Size = New System.Drawing.Size(41, 14)
        Me.txtStateCode2Correct.TabIndex = 0
        Me.txtStateCode2Correct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label263
        '
        Me.Label263.BackColor = System.Drawing.Color.Transparent
        Me.Label263.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label263.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label263.Location = New System.Drawing.Point(0, -1)
        Me.Label263.Name = "Label263"
        Me.Label263.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label263.Size = New System.Drawing.Size(20, 14)
        Me.Label263.TabIndex = 475
        Me.Label263.Text = "15"
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.BackColor = System.Drawing.Color.Transparent
        Me.Label264.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label264.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label264.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label264.Location = New System.Drawing.Point(18, -1)
        Me.Label264.Name = "Label264"
        Me.Label264.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label264.Size = New System.Drawing.Size(25, 14)
        Me.Label264.TabIndex = 399
        Me.Label264.Text = "State"
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.Transparent
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel67.Controls.Add(Me.Label265)
        Me.Panel67.Controls.Add(Me.txtAmtStateTax2Reported)
        Me.Panel67.Controls.Add(Me.Label266)
        Me.Panel67.Controls.Add(Me.Label267)
        Me.Panel67.Location = New System.Drawing.Point(324, 138)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(160, 33)
        Me.Panel67.TabIndex = 1804
        Me.Panel67.TabStop = True
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.Color.Transparent
        Me.Label265.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label265.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label265.Location = New System.Drawing.Point(2, 15)
        Me.Label265.Name = "Label265"
        Me.Label265.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label265.Size = New System.Drawing.Size(14, 14)
        Me.Label265.TabIndex = 479
        Me.Label265.Text = "$"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateTax2Reported
        '
        Me.txtAmtStateTax2Reported.AcceptsReturn = True
        Me.txtAmtStateTax2Reported.BackColor = System.Drawing.Color.White
        Me.txtAmtStateTax2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateTax2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateTax2Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateTax2Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateTax2Reported.Location = New System.Drawing.Point(18, 15)
        Me.txtAmtStateTax2Reported.MaxLength = 12
        Me.txtAmtStateTax2Reported.Name = "txtAmtStateTax2Reported"
        Me.txtAmtStateTax2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateTax2Reported.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateTax2Reported.TabIndex = 0
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.BackColor = System.Drawing.Color.Transparent
        Me.Label266.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label266.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label266.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label266.Location = New System.Drawing.Point(18, -1)
        Me.Label266.Name = "Label266"
        Me.Label266.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label266.Size = New System.Drawing.Size(77, 14)
        Me.Label266.TabIndex = 399
        Me.Label266.Text = "State income tax "
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.Color.Transparent
        Me.Label267.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label267.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label267.Location = New System.Drawing.Point(0, -1)
        Me.Label267.Name = "Label267"
        Me.Label267.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label267.Size = New System.Drawing.Size(22, 14)
        Me.Label267.TabIndex = 475
        Me.Label267.Text = "17"
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.Transparent
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Controls.Add(Me.Label268)
        Me.Panel68.Controls.Add(Me.txtAmtStateWages2Reported)
        Me.Panel68.Controls.Add(Me.Label269)
        Me.Panel68.Controls.Add(Me.Label270)
        Me.Panel68.Location = New System.Drawing.Point(324, 106)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(160, 33)
        Me.Panel68.TabIndex = 1800
        Me.Panel68.TabStop = True
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.Color.Transparent
        Me.Label268.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label268.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label268.Location = New System.Drawing.Point(2, 15)
        Me.Label268.Name = "Label268"
        Me.Label268.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label268.Size = New System.Drawing.Size(14, 14)
        Me.Label268.TabIndex = 479
        Me.Label268.Text = "$"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateWages2Reported
        '
        Me.txtAmtStateWages2Reported.AcceptsReturn = True
        Me.txtAmtStateWages2Reported.BackColor = System.Drawing.Color.White
        Me.txtAmtStateWages2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateWages2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateWages2Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateWages2Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateWages2Reported.Location = New System.Drawing.Point(18, 15)
        Me.txtAmtStateWages2Reported.MaxLength = 12
        Me.txtAmtStateWages2Reported.Name = "txtAmtStateWages2Reported"
        Me.txtAmtStateWages2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateWages2Reported.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateWages2Reported.TabIndex = 0
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.BackColor = System.Drawing.Color.Transparent
        Me.Label269.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label269.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label269.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label269.Location = New System.Drawing.Point(18, -1)
        Me.Label269.Name = "Label269"
        Me.Label269.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label269.Size = New System.Drawing.Size(107, 14)
        Me.Label269.TabIndex = 399
        Me.Label269.Text = "State wages, tips, etc. "
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.Transparent
        Me.Label270.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label270.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label270.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label270.Location = New System.Drawing.Point(0, -1)
        Me.Label270.Name = "Label270"
        Me.Label270.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label270.Size = New System.Drawing.Size(22, 14)
        Me.Label270.TabIndex = 475
        Me.Label270.Text = "16"
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.Transparent
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel69.Controls.Add(Me.txtStateId2Reported)
        Me.Panel69.Controls.Add(Me.Label271)
        Me.Panel69.Controls.Add(Me.Label272)
        Me.Panel69.Location = New System.Drawing.Point(324, 74)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(160, 33)
        Me.Panel69.TabIndex = 1796
        Me.Panel69.TabStop = True
        '
        'txtStateId2Reported
        '
        Me.txtStateId2Reported.AcceptsReturn = True
        Me.txtStateId2Reported.BackColor = System.Drawing.Color.White
        Me.txtStateId2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateId2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateId2Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateId2Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateId2Reported.Location = New System.Drawing.Point(18, 15)
        Me.txtStateId2Reported.MaxLength = 20
        Me.txtStateId2Reported.Name = "txtStateId2Reported"
        Me.txtStateId2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId2Reported.Size = New System.Drawing.Size(125, 14)
        Me.txtStateId2Reported.TabIndex = 0
        '
        'Label271
        '
        Me.Label271.BackColor = System.Drawing.Color.Transparent
        Me.Label271.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label271.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label271.Location = New System.Drawing.Point(0, -1)
        Me.Label271.Name = "Label271"
        Me.Label271.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label271.Size = New System.Drawing.Size(20, 14)
        Me.Label271.TabIndex = 475
        Me.Label271.Text = "15"
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.BackColor = System.Drawing.Color.Transparent
        Me.Label272.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label272.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label272.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label272.Location = New System.Drawing.Point(18, -1)
        Me.Label272.Name = "Label272"
        Me.Label272.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label272.Size = New System.Drawing.Size(115, 14)
        Me.Label272.TabIndex = 399
        Me.Label272.Text = "Employer's state ID number"
        '
        'Panel71
        '
        Me.Panel71.BackColor = System.Drawing.Color.Transparent
        Me.Panel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel71.Controls.Add(Me.txtStateCode2Reported)
        Me.Panel71.Controls.Add(Me.Label273)
        Me.Panel71.Controls.Add(Me.Label274)
        Me.Panel71.Location = New System.Drawing.Point(324, 42)
        Me.Panel71.Name = "Panel71"
        Me.Panel71.Size = New System.Drawing.Size(160, 33)
        Me.Panel71.TabIndex = 1792
        Me.Panel71.TabStop = True
        '
        'txtStateCode2Reported
        '
        Me.txtStateCode2Reported.AcceptsReturn = True
        Me.txtStateCode2Reported.BackColor = System.Drawing.Color.White
        Me.txtStateCode2Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateCode2Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateCode2Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateCode2Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateCode2Reported.Location = New System.Drawing.Point(18, 15)
        Me.txtStateCode2Reported.MaxLength = 2
        Me.txtStateCode2Reported.Name = "txtStateCode2Reported"
        Me.txtStateCode2Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateCode2Reported.Size = New System.Drawing.Size(41, 14)
        Me.txtStateCode2Reported.TabIndex = 0
        Me.txtStateCode2Reported.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.Transparent
        Me.Label273.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label273.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label273.Location = New System.Drawing.Point(0, -1)
        Me.Label273.Name = "Label273"
        Me.Label273.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label273.Size = New System.Drawing.Size(20, 14)
        Me.Label273.TabIndex = 475
        Me.Label273.Text = "15"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.BackColor = System.Drawing.Color.Transparent
        Me.Label274.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label274.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label274.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label274.Location = New System.Drawing.Point(18, -1)
        Me.Label274.Name = "Label274"
        Me.Label274.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label274.Size = New System.Drawing.Size(25, 14)
        Me.Label274.TabIndex = 399
        Me.Label274.Text = "State"
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.Transparent
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Controls.Add(Me.Label275)
        Me.Panel57.Controls.Add(Me.txtAmtStateTax1Correct)
        Me.Panel57.Controls.Add(Me.Label276)
        Me.Panel57.Controls.Add(Me.Label277)
        Me.Panel57.Location = New System.Drawing.Point(165, 138)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(160, 33)
        Me.Panel57.TabIndex = 1803
        Me.Panel57.TabStop = True
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.Transparent
        Me.Label275.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label275.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label275.Location = New System.Drawing.Point(2, 15)
        Me.Label275.Name = "Label275"
        Me.Label275.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label275.Size = New System.Drawing.Size(14, 14)
        Me.Label275.TabIndex = 479
        Me.Label275.Text = "$"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateTax1Correct
        '
        Me.txtAmtStateTax1Correct.AcceptsReturn = True
        Me.txtAmtStateTax1Correct.BackColor = System.Drawing.Color.White
        Me.txtAmtStateTax1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateTax1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateTax1Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateTax1Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateTax1Correct.Location = New System.Drawing.Point(18, 15)
        Me.txtAmtStateTax1Correct.MaxLength = 12
        Me.txtAmtStateTax1Correct.Name = "txtAmtStateTax1Correct"
        Me.txtAmtStateTax1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateTax1Correct.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateTax1Correct.TabIndex = 0
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.BackColor = System.Drawing.Color.Transparent
        Me.Label276.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label276.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label276.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label276.Location = New System.Drawing.Point(18, -1)
        Me.Label276.Name = "Label276"
        Me.Label276.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label276.Size = New System.Drawing.Size(77, 14)
        Me.Label276.TabIndex = 399
        Me.Label276.Text = "State income tax "
        '
        'Label277
        '
        Me.Label277.BackColor = System.Drawing.Color.Transparent
        Me.Label277.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label277.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label277.Location = New System.Drawing.Point(0, -1)
        Me.Label277.Name = "Label277"
        Me.Label277.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label277.Size = New System.Drawing.Size(22, 14)
        Me.Label277.TabIndex = 475
        Me.Label277.Text = "17"
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.Transparent
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Controls.Add(Me.Label278)
        Me.Panel58.Controls.Add(Me.txtAmtStateWages1Correct)
        Me.Panel58.Controls.Add(Me.Label279)
        Me.Panel58.Controls.Add(Me.Label280)
        Me.Panel58.Location = New System.Drawing.Point(165, 106)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(160, 33)
        Me.Panel58.TabIndex = 1799
        Me.Panel58.TabStop = True
        '
        'Label278
        '
        Me.Label278.BackColor = System.Drawing.Color.Transparent
        Me.Label278.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label278.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label278.Location = New System.Drawing.Point(2, 15)
        Me.Label278.Name = "Label278"
        Me.Label278.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label278.Size = New System.Drawing.Size(14, 14)
        Me.Label278.TabIndex = 479
        Me.Label278.Text = "$"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateWages1Correct
        '
        Me.txtAmtStateWages1Correct.AcceptsReturn = True
        Me.txtAmtStateWages1Correct.BackColor = System.Drawing.Color.White
        Me.txtAmtStateWages1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateWages1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateWages1Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateWages1Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateWages1Correct.Location = New System.Drawing.Point(18, 15)
        Me.txtAmtStateWages1Correct.MaxLength = 12
        Me.txtAmtStateWages1Correct.Name = "txtAmtStateWages1Correct"
        Me.txtAmtStateWages1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateWages1Correct.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateWages1Correct.TabIndex = 0
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.BackColor = System.Drawing.Color.Transparent
        Me.Label279.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label279.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label279.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label279.Location = New System.Drawing.Point(18, -1)
        Me.Label279.Name = "Label279"
        Me.Label279.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label279.Size = New System.Drawing.Size(107, 14)
        Me.Label279.TabIndex = 399
        Me.Label279.Text = "State wages, tips, etc. "
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.Transparent
        Me.Label280.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label280.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label280.Location = New System.Drawing.Point(0, -1)
        Me.Label280.Name = "Label280"
        Me.Label280.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label280.Size = New System.Drawing.Size(22, 14)
        Me.Label280.TabIndex = 475
        Me.Label280.Text = "16"
        '
        'Panel59
        '
        Me.Panel59.BackColor = System.Drawing.Color.Transparent
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Controls.Add(Me.txtStateId1Correct)
        Me.Panel59.Controls.Add(Me.Label281)
        Me.Panel59.Controls.Add(Me.Label282)
        Me.Panel59.Location = New System.Drawing.Point(165, 74)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(160, 33)
        Me.Panel59.TabIndex = 1795
        Me.Panel59.TabStop = True
        '
        'txtStateId1Correct
        '
        Me.txtStateId1Correct.AcceptsReturn = True
        Me.txtStateId1Correct.BackColor = System.Drawing.Color.White
        Me.txtStateId1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateId1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateId1Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateId1Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateId1Correct.Location = New System.Drawing.Point(18, 15)
        Me.txtStateId1Correct.MaxLength = 20
        Me.txtStateId1Correct.Name = "txtStateId1Correct"
        Me.txtStateId1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId1Correct.Size = New System.Drawing.Size(125, 14)
        Me.txtStateId1Correct.TabIndex = 0
        '
        'Label281
        '
        Me.Label281.BackColor = System.Drawing.Color.Transparent
        Me.Label281.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label281.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label281.Location = New System.Drawing.Point(0, -1)
        Me.Label281.Name = "Label281"
        Me.Label281.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label281.Size = New System.Drawing.Size(20, 14)
        Me.Label281.TabIndex = 475
        Me.Label281.Text = "15"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.BackColor = System.Drawing.Color.Transparent
        Me.Label282.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label282.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label282.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label282.Location = New System.Drawing.Point(18, -1)
        Me.Label282.Name = "Label282"
        Me.Label282.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label282.Size = New System.Drawing.Size(115, 14)
        Me.Label282.TabIndex = 399
        Me.Label282.Text = "Employer's state ID number"
        '
        'Panel61
        '
        Me.Panel61.BackColor = System.Drawing.Color.Transparent
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Controls.Add(Me.txtStateCode1Correct)
        Me.Panel61.Controls.Add(Me.Label283)
        Me.Panel61.Controls.Add(Me.Label284)
        Me.Panel61.Location = New System.Drawing.Point(165, 42)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(160, 33)
        Me.Panel61.TabIndex = 1791
        Me.Panel61.TabStop = True
        '
        'txtStateCode1Correct
        '
        Me.txtStateCode1Correct.AcceptsReturn = True
        Me.txtStateCode1Correct.BackColor = System.Drawing.Color.White
        Me.txtStateCode1Correct.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateCode1Correct.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateCode1Correct.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateCode1Correct.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateCode1Correct.Location = New System.Drawing.Point(18, 15)
        Me.txtStateCode1Correct.MaxLength = 2
        Me.txtStateCode1Correct.Name = "txtStateCode1Correct"
        Me.txtStateCode1Correct.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateCode1Correct.Size = New System.Drawing.Size(41, 14)
        Me.txtStateCode1Correct.TabIndex = 0
        Me.txtStateCode1Correct.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label283
        '
        Me.Label283.BackColor = System.Drawing.Color.Transparent
        Me.Label283.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label283.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label283.Location = New System.Drawing.Point(0, -1)
        Me.Label283.Name = "Label283"
        Me.Label283.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label283.Size = New System.Drawing.Size(20, 14)
        Me.Label283.TabIndex = 475
        Me.Label283.Text = "15"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.BackColor = System.Drawing.Color.Transparent
        Me.Label284.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label284.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label284.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label284.Location = New System.Drawing.Point(18, -1)
        Me.Label284.Name = "Label284"
        Me.Label284.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label284.Size = New System.Drawing.Size(25, 14)
        Me.Label284.TabIndex = 399
        Me.Label284.Text = "State"
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.Transparent
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Controls.Add(Me.Label285)
        Me.Panel55.Controls.Add(Me.txtAmtStateTax1Reported)
        Me.Panel55.Controls.Add(Me.Label286)
        Me.Panel55.Controls.Add(Me.Label287)
        Me.Panel55.Location = New System.Drawing.Point(6, 138)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(160, 33)
        Me.Panel55.TabIndex = 1802
        Me.Panel55.TabStop = True
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.Transparent
        Me.Label285.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label285.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label285.Location = New System.Drawing.Point(2, 15)
        Me.Label285.Name = "Label285"
        Me.Label285.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label285.Size = New System.Drawing.Size(14, 14)
        Me.Label285.TabIndex = 479
        Me.Label285.Text = "$"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateTax1Reported
        '
        Me.txtAmtStateTax1Reported.AcceptsReturn = True
        Me.txtAmtStateTax1Reported.BackColor = System.Drawing.Color.White
        Me.txtAmtStateTax1Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateTax1Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateTax1Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateTax1Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateTax1Reported.Location = New System.Drawing.Point(18, 15)
        Me.txtAmtStateTax1Reported.MaxLength = 12
        Me.txtAmtStateTax1Reported.Name = "txtAmtStateTax1Reported"
        Me.txtAmtStateTax1Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateTax1Reported.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateTax1Reported.TabIndex = 0
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.BackColor = System.Drawing.Color.Transparent
        Me.Label286.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label286.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label286.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label286.Location = New System.Drawing.Point(18, -1)
        Me.Label286.Name = "Label286"
        Me.Label286.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label286.Size = New System.Drawing.Size(77, 14)
        Me.Label286.TabIndex = 399
        Me.Label286.Text = "State income tax "
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.Transparent
        Me.Label287.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label287.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label287.Location = New System.Drawing.Point(0, -1)
        Me.Label287.Name = "Label287"
        Me.Label287.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label287.Size = New System.Drawing.Size(22, 14)
        Me.Label287.TabIndex = 475
        Me.Label287.Text = "17"
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.Transparent
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Controls.Add(Me.Label288)
        Me.Panel65.Controls.Add(Me.txtAmtStateWages1Reported)
        Me.Panel65.Controls.Add(Me.Label289)
        Me.Panel65.Controls.Add(Me.Label290)
        Me.Panel65.Location = New System.Drawing.Point(6, 106)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(160, 33)
        Me.Panel65.TabIndex = 1798
        Me.Panel65.TabStop = True
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.Transparent
        Me.Label288.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label288.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label288.Location = New System.Drawing.Point(2, 15)
        Me.Label288.Name = "Label288"
        Me.Label288.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label288.Size = New System.Drawing.Size(14, 14)
        Me.Label288.TabIndex = 479
        Me.Label288.Text = "$"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAmtStateWages1Reported
        '
        Me.txtAmtStateWages1Reported.AcceptsReturn = True
        Me.txtAmtStateWages1Reported.BackColor = System.Drawing.Color.White
        Me.txtAmtStateWages1Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateWages1Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateWages1Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateWages1Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateWages1Reported.Location = New System.Drawing.Point(18, 15)
        Me.txtAmtStateWages1Reported.MaxLength = 12
        Me.txtAmtStateWages1Reported.Name = "txtAmtStateWages1Reported"
        Me.txtAmtStateWages1Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateWages1Reported.Size = New System.Drawing.Size(110, 14)
        Me.txtAmtStateWages1Reported.TabIndex = 0
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.BackColor = System.Drawing.Color.Transparent
        Me.Label289.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label289.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label289.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label289.Location = New System.Drawing.Point(18, -1)
        Me.Label289.Name = "Label289"
        Me.Label289.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label289.Size = New System.Drawing.Size(107, 14)
        Me.Label289.TabIndex = 399
        Me.Label289.Text = "State wages, tips, etc. "
        '
        'Label290
        '
        Me.Label290.BackColor = System.Drawing.Color.Transparent
        Me.Label290.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label290.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label290.Location = New System.Drawing.Point(0, -1)
        Me.Label290.Name = "Label290"
        Me.Label290.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label290.Size = New System.Drawing.Size(22, 14)
        Me.Label290.TabIndex = 475
        Me.Label290.Text = "16"
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.Transparent
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Controls.Add(Me.txtStateId1Reported)
        Me.Panel66.Controls.Add(Me.Label291)
        Me.Panel66.Controls.Add(Me.Label292)
        Me.Panel66.Location = New System.Drawing.Point(6, 74)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(160, 33)
        Me.Panel66.TabIndex = 1794
        Me.Panel66.TabStop = True
        '
        'txtStateId1Reported
        '
        Me.txtStateId1Reported.AcceptsReturn = True
        Me.txtStateId1Reported.BackColor = System.Drawing.Color.White
        Me.txtStateId1Reported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateId1Reported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateId1Reported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateId1Reported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateId1Reported.Location = New System.Drawing.Point(18, 15)
        Me.txtStateId1Reported.MaxLength = 20
        Me.txtStateId1Reported.Name = "txtStateId1Reported"
        Me.txtStateId1Reported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId1Reported.Size = New System.Drawing.Size(125, 14)
        Me.txtStateId1Reported.TabIndex = 0
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.Transparent
        Me.Label291.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label291.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label291.Location = New System.Drawing.Point(0, -1)
        Me.Label291.Name = "Label291"
        Me.Label291.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label291.Size = New System.Drawing.Size(20, 14)
        Me.Label291.TabIndex = 475
        Me.Label291.Text = "15"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.BackColor = System.Drawing.Color.Transparent
        Me.Label292.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label292.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label292.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label292.Location = New System.Drawing.Point(18, -1)
        Me.Label292.Name = "Label292"
        Me.Label292.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label292.Size = New System.Drawing.Size(115, 14)
        Me.Label292.TabIndex = 399
        Me.Label292.Text = "Employer's state ID number"
        '
        'Panel72
        '
        Me.Panel72.BackColor = System.Drawing.Color.Transparent
        Me.Panel72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel72.Controls.Add(Me.Label293)
        Me.Panel72.Location = New System.Drawing.Point(6, 6)
        Me.Panel72.Name = "Panel72"
        Me.Panel72.Size = New System.Drawing.Size(319, 19)
        Me.Panel72.TabIndex = 1780
        Me.Panel72.TabStop = True
        '
        'Label293
        '
        Me.Label293.BackColor = System.Drawing.Color.Transparent
        Me.Label293.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label293.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label293.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label293.Location = New System.Drawing.Point(16, 1)
        Me.Label293.Name = "Label293"
        Me.Label293.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label293.Size = New System.Drawing.Size(286, 15)
        Me.Label293.TabIndex = 400
        Me.Label293.Text = "First state and locality"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel60
        '
        Me.Panel60.BackColor = System.Drawing.Color.Transparent
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Controls.Add(Me.Label294)
        Me.Panel60.Location = New System.Drawing.Point(324, 6)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(318, 19)
        Me.Panel60.TabIndex = 1781
        Me.Panel60.TabStop = True
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.Transparent
        Me.Label294.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label294.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label294.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label294.Location = New System.Drawing.Point(16, 1)
        Me.Label294.Name = "Label294"
        Me.Label294.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label294.Size = New System.Drawing.Size(285, 15)
        Me.Label294.TabIndex = 400
        Me.Label294.Text = "Second state and locality"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.Transparent
        Me.Panel70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel70.Controls.Add(Me.Label295)
        Me.Panel70.Location = New System.Drawing.Point(6, 24)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(160, 19)
        Me.Panel70.TabIndex = 1782
        Me.Panel70.TabStop = True
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.Color.Transparent
        Me.Label295.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label295.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label295.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label295.Location = New System.Drawing.Point(16, 1)
        Me.Label295.Name = "Label295"
        Me.Label295.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label295.Size = New System.Drawing.Size(127, 15)
        Me.Label295.TabIndex = 400
        Me.Label295.Text = "Previously reported "
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel79
        '
        Me.Panel79.BackColor = System.Drawing.Color.Transparent
        Me.Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel79.Controls.Add(Me.Label296)
        Me.Panel79.Location = New System.Drawing.Point(165, 24)
        Me.Panel79.Name = "Panel79"
        Me.Panel79.Size = New System.Drawing.Size(160, 19)
        Me.Panel79.TabIndex = 1783
        Me.Panel79.TabStop = True
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.Color.Transparent
        Me.Label296.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label296.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label296.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label296.Location = New System.Drawing.Point(16, 1)
        Me.Label296.Name = "Label296"
        Me.Label296.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label296.Size = New System.Drawing.Size(127, 15)
        Me.Label296.TabIndex = 400
        Me.Label296.Text = "Correct information"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.Transparent
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel85.Controls.Add(Me.Label297)
        Me.Panel85.Location = New System.Drawing.Point(324, 24)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(160, 19)
        Me.Panel85.TabIndex = 1784
        Me.Panel85.TabStop = True
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.Transparent
        Me.Label297.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label297.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label297.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label297.Location = New System.Drawing.Point(16, 1)
        Me.Label297.Name = "Label297"
        Me.Label297.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label297.Size = New System.Drawing.Size(127, 15)
        Me.Label297.TabIndex = 400
        Me.Label297.Text = "Previously reported "
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel86
        '
        Me.Panel86.BackColor = System.Drawing.Color.Transparent
        Me.Panel86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel86.Controls.Add(Me.Label298)
        Me.Panel86.Location = New System.Drawing.Point(483, 24)
        Me.Panel86.Name = "Panel86"
        Me.Panel86.Size = New System.Drawing.Size(159, 19)
        Me.Panel86.TabIndex = 1785
        Me.Panel86.TabStop = True
        '
        'Label298
        '
        Me.Label298.BackColor = System.Drawing.Color.Transparent
        Me.Label298.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label298.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label298.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label298.Location = New System.Drawing.Point(16, 1)
        Me.Label298.Name = "Label298"
        Me.Label298.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label298.Size = New System.Drawing.Size(126, 15)
        Me.Label298.TabIndex = 400
        Me.Label298.Text = "Correct information"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel87
        '
        Me.Panel87.BackColor = System.Drawing.Color.Transparent
        Me.Panel87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel87.Controls.Add(Me.Label299)
        Me.Panel87.Location = New System.Drawing.Point(6, 188)
        Me.Panel87.Name = "Panel87"
        Me.Panel87.Size = New System.Drawing.Size(160, 19)
        Me.Panel87.TabIndex = 1786
        Me.Panel87.TabStop = True
        '
        'Label299
        '
        Me.Label299.BackColor = System.Drawing.Color.Transparent
        Me.Label299.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label299.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label299.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label299.Location = New System.Drawing.Point(16, 1)
        Me.Label299.Name = "Label299"
        Me.Label299.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label299.Size = New System.Drawing.Size(127, 15)
        Me.Label299.TabIndex = 400
        Me.Label299.Text = "Previously reported "
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel88
        '
        Me.Panel88.BackColor = System.Drawing.Color.Transparent
        Me.Panel88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel88.Controls.Add(Me.Label300)
        Me.Panel88.Location = New System.Drawing.Point(165, 188)
        Me.Panel88.Name = "Panel88"
        Me.Panel88.Size = New System.Drawing.Size(160, 19)
        Me.Panel88.TabIndex = 1787
        Me.Panel88.TabStop = True
        '
        'Label300
        '
        Me.Label300.BackColor = System.Drawing.Color.Transparent
        Me.Label300.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label300.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label300.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label300.Location = New System.Drawing.Point(16, 1)
        Me.Label300.Name = "Label300"
        Me.Label300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label300.Size = New System.Drawing.Size(127, 15)
        Me.Label300.TabIndex = 400
        Me.Label300.Text = "Correct information"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.Transparent
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Controls.Add(Me.Label301)
        Me.Panel56.Location = New System.Drawing.Point(324, 188)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(160, 19)
        Me.Panel56.TabIndex = 1788
        Me.Panel56.TabStop = True
        '
        'Label301
        '
        Me.Label301.BackColor = System.Drawing.Color.Transparent
        Me.Label301.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label301.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label301.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label301.Location = New System.Drawing.Point(16, 1)
        Me.Label301.Name = "Label301"
        Me.Label301.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label301.Size = New System.Drawing.Size(127, 15)
        Me.Label301.TabIndex = 400
        Me.Label301.Text = "Previously reported "
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel90
        '
        Me.Panel90.BackColor = System.Drawing.Color.Transparent
        Me.Panel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel90.Controls.Add(Me.Label302)
        Me.Panel90.Location = New System.Drawing.Point(483, 188)
        Me.Panel90.Name = "Panel90"
        Me.Panel90.Size = New System.Drawing.Size(159, 19)
        Me.Panel90.TabIndex = 1789
        Me.Panel90.TabStop = True
        '
        'Label302
        '
        Me.Label302.BackColor = System.Drawing.Color.Transparent
        Me.Label302.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label302.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label302.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label302.Location = New System.Drawing.Point(16, 1)
        Me.Label302.Name = "Label302"
        Me.Label302.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label302.Size = New System.Drawing.Size(126, 15)
        Me.Label302.TabIndex = 400
        Me.Label302.Text = "Correct information"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInstruction
        '
        Me.lblInstruction.BackColor = System.Drawing.Color.Transparent
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(5, 376)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInstruction.Size = New System.Drawing.Size(200, 20)
        Me.lblInstruction.TabIndex = 2
        Me.lblInstruction.Text = "Official W-2c IRS Instructions"
        '
        'IrsFormW2CUc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "IrsFormW2CUc"
        Me.Size = New System.Drawing.Size(660, 400)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel89.ResumeLayout(False)
        Me.Panel89.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        Me.Panel82.ResumeLayout(False)
        Me.Panel82.PerformLayout()
        Me.Panel83.ResumeLayout(False)
        Me.Panel83.PerformLayout()
        Me.Panel77.ResumeLayout(False)
        Me.Panel77.PerformLayout()
        Me.Panel78.ResumeLayout(False)
        Me.Panel78.PerformLayout()
        Me.Panel80.ResumeLayout(False)
        Me.Panel80.PerformLayout()
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel63.ResumeLayout(False)
        Me.Panel63.PerformLayout()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel73.ResumeLayout(False)
        Me.Panel73.PerformLayout()
        Me.Panel74.ResumeLayout(False)
        Me.Panel74.PerformLayout()
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        Me.Panel76.ResumeLayout(False)
        Me.Panel76.PerformLayout()
        Me.Panel67.ResumeLayout(False)
        Me.Panel67.PerformLayout()
        Me.Panel68.ResumeLayout(False)
        Me.Panel68.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel71.ResumeLayout(False)
        Me.Panel71.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel66.ResumeLayout(False)
        Me.Panel66.PerformLayout()
        Me.Panel72.ResumeLayout(False)
        Me.Panel60.ResumeLayout(False)
        Me.Panel70.ResumeLayout(False)
        Me.Panel79.ResumeLayout(False)
        Me.Panel85.ResumeLayout(False)
        Me.Panel86.ResumeLayout(False)
        Me.Panel87.ResumeLayout(False)
        Me.Panel88.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        Me.Panel90.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel91.ResumeLayout(False)
        Me.Panel91.PerformLayout()
        Me.Panel92.ResumeLayout(False)
        Me.Panel92.PerformLayout()
        Me.Panel93.ResumeLayout(False)
        Me.Panel93.PerformLayout()
        Me.Panel94.ResumeLayout(False)
        Me.Panel94.PerformLayout()
        Me.Panel95.ResumeLayout(False)
        Me.Panel95.PerformLayout()
        Me.Panel96.ResumeLayout(False)
        Me.Panel96.PerformLayout()
        Me.Panel97.ResumeLayout(False)
        Me.Panel97.PerformLayout()
        Me.Panel98.ResumeLayout(False)
        Me.Panel98.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

End Class
