Partial Class IrsForm1095Cuc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.txtContributionAllMonths.Location = New System.Drawing.Point(13, 9)
        Me.txtContributionAllMonths.MaxLength = 8
        Me.txtContributionAllMonths.Name = "txtContributionAllMonths"
        Me.txtContributionAllMonths.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtContributionAllMonths.Size = New System.Drawing.Size(53, 14)
        Me.txtContributionAllMonths.TabIndex = 0
        Me.txtContributionAllMonths.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label54.Location = New System.Drawing.Point(1, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(11, 14)
        Me.Label54.TabIndex = 463
        Me.Label54.Text = "$"
        '
        'Panel93
        '
        Me.Panel93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel93.Controls.Add(Me.cbbCoverageAllMonths)
        Me.Panel93.Location = New System.Drawing.Point(115, 263)
        Me.Panel93.Name = "Panel93"
        Me.Panel93.Size = New System.Drawing.Size(72, 35)
        Me.Panel93.TabIndex = 1
        '
        'cbbCoverageAllMonths
        '
        Me.cbbCoverageAllMonths.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCoverageAllMonths.FormattingEnabled = True
        Me.cbbCoverageAllMonths.Items.AddRange(New Object() {"", "1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"})
        Me.cbbCoverageAllMonths.Location = New System.Drawing.Point(14, 5)
        Me.cbbCoverageAllMonths.MaxDropDownItems = 15
        Me.cbbCoverageAllMonths.Name = "cbbCoverageAllMonths"
        Me.cbbCoverageAllMonths.Size = New System.Drawing.Size(40, 23)
        Me.cbbCoverageAllMonths.TabIndex = 0
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Label50)
        Me.Panel27.Location = New System.Drawing.Point(703, 247)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(48, 17)
        Me.Panel27.TabIndex = 1807
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(9, 1)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(27, 13)
        Me.Label50.TabIndex = 1782
        Me.Label50.Text = "Dec"
        '
        'Panel84
        '
        Me.Panel84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel84.Controls.Add(Me.Nov)
        Me.Panel84.Location = New System.Drawing.Point(656, 247)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(48, 17)
        Me.Panel84.TabIndex = 1806
        '
        'Nov
        '
        Me.Nov.AutoSize = True
        Me.Nov.Location = New System.Drawing.Point(9, 1)
        Me.Nov.Name = "Nov"
        Me.Nov.Size = New System.Drawing.Size(27, 13)
        Me.Nov.TabIndex = 1782
        Me.Nov.Text = "Nov"
        '
        'Panel91
        '
        Me.Panel91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel91.Controls.Add(Me.Oct)
        Me.Panel91.Location = New System.Drawing.Point(609, 247)
        Me.Panel91.Name = "Panel91"
        Me.Panel91.Size = New System.Drawing.Size(48, 17)
        Me.Panel91.TabIndex = 1805
        '
        'Oct
        '
        Me.Oct.AutoSize = True
        Me.Oct.Location = New System.Drawing.Point(10, 1)
        Me.Oct.Name = "Oct"
        Me.Oct.Size = New System.Drawing.Size(24, 13)
        Me.Oct.TabIndex = 1782
        Me.Oct.Text = "Oct"
        '
        'Panel92
        '
        Me.Panel92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel92.Controls.Add(Me.Sep)
        Me.Panel92.Location = New System.Drawing.Point(562, 247)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(48, 17)
        Me.Panel92.TabIndex = 1804
        '
        'Sep
        '
        Me.Sep.AutoSize = True
        Me.Sep.Location = New System.Drawing.Point(8, 1)
        Me.Sep.Name = "Sep"
        Me.Sep.Size = New System.Drawing.Size(29, 13)
        Me.Sep.TabIndex = 1782
        Me.Sep.Text = "Sept"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label46)
        Me.Panel13.Location = New System.Drawing.Point(515, 247)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(48, 17)
        Me.Panel13.TabIndex = 1803
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(10, 1)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(26, 13)
        Me.Label46.TabIndex = 1782
        Me.Label46.Text = "Aug"
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label47)
        Me.Panel14.Location = New System.Drawing.Point(468, 247)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(48, 17)
        Me.Panel14.TabIndex = 1802
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 1)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(25, 13)
        Me.Label47.TabIndex = 1782
        Me.Label47.Text = "July"
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label48)
        Me.Panel16.Location = New System.Drawing.Point(421, 247)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(48, 17)
        Me.Panel16.TabIndex = 1801
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(7, 1)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(30, 13)
        Me.Label48.TabIndex = 1782
        Me.Label48.Text = "June"
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label49)
        Me.Panel18.Location = New System.Drawing.Point(374, 247)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(48, 17)
        Me.Panel18.TabIndex = 1800
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(9, 1)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(27, 13)
        Me.Label49.TabIndex = 1782
        Me.Label49.Text = "May"
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Location = New System.Drawing.Point(327, 247)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(48, 17)
        Me.Panel6.TabIndex = 1799
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(11, 1)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(23, 13)
        Me.Label44.TabIndex = 1782
        Me.Label44.Text = "Apr"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label45)
        Me.Panel11.Location = New System.Drawing.Point(280, 247)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(48, 17)
        Me.Panel11.TabIndex = 1798
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(9, 1)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(25, 13)
        Me.Label45.TabIndex = 1782
        Me.Label45.Text = "Mar"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label43)
        Me.Panel5.Location = New System.Drawing.Point(233, 247)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(48, 17)
        Me.Panel5.TabIndex = 1797
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(10, 1)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(25, 13)
        Me.Label43.TabIndex = 1782
        Me.Label43.Text = "Feb"
        '
        'Panel4
        '
        Me.Panel4.AutoSize = True
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label42)
        Me.Panel4.Location = New System.Drawing.Point(186, 247)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(48, 17)
        Me.Panel4.TabIndex = 1796
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(10, 1)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 13)
        Me.Label42.TabIndex = 1782
        Me.Label42.Text = "Jan"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Location = New System.Drawing.Point(115, 247)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(72, 17)
        Me.Panel3.TabIndex = 1795
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label41.Location = New System.Drawing.Point(1, 1)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(72, 14)
        Me.Label41.TabIndex = 1782
        Me.Label41.Text = "All 12 Months"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.Location = New System.Drawing.Point(4, 230)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(207, 15)
        Me.Label31.TabIndex = 1778
        Me.Label31.Text = "Part II:  Employee Offer of Coverage"
        '
        'txtFilerAddressZip
        '
        Me.txtFilerAddressZip.AcceptsReturn = True
        Me.txtFilerAddressZip.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressZip.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressZip.Location = New System.Drawing.Point(528, 212)
        Me.txtFilerAddressZip.MaxLength = 0
        Me.txtFilerAddressZip.Name = "txtFilerAddressZip"
        Me.txtFilerAddressZip.ReadOnly = True
        Me.txtFilerAddressZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressZip.Size = New System.Drawing.Size(150, 14)
        Me.txtFilerAddressZip.TabIndex = 1777
        Me.txtFilerAddressZip.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(526, 196)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(153, 14)
        Me.Label13.TabIndex = 1776
        Me.Label13.Text = "Country and ZIP or foreign postal code"
        '
        'txtFilerAddressState
        '
        Me.txtFilerAddressState.AcceptsReturn = True
        Me.txtFilerAddressState.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressState.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressState.Location = New System.Drawing.Point(330, 212)
        Me.txtFilerAddressState.MaxLength = 0
        Me.txtFilerAddressState.Name = "txtFilerAddressState"
        Me.txtFilerAddressState.ReadOnly = True
        Me.txtFilerAddressState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressState.Size = New System.Drawing.Size(150, 14)
        Me.txtFilerAddressState.TabIndex = 1774
        Me.txtFilerAddressState.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(330, 196)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(71, 14)
        Me.Label27.TabIndex = 1773
        Me.Label27.Text = "State or province"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(312, 196)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(19, 14)
        Me.Label28.TabIndex = 1772
        Me.Label28.Text = "12"
        '
        'txtFilerAddressCity
        '
        Me.txtFilerAddressCity.AcceptsReturn = True
        Me.txtFilerAddressCity.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressCity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressCity.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressCity.Location = New System.Drawing.Point(120, 212)
        Me.txtFilerAddressCity.MaxLength = 0
        Me.txtFilerAddressCity.Name = "txtFilerAddressCity"
        Me.txtFilerAddressCity.ReadOnly = True
        Me.txtFilerAddressCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressCity.Size = New System.Drawing.Size(175, 14)
        Me.txtFilerAddressCity.TabIndex = 1771
        Me.txtFilerAddressCity.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(118, 196)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(51, 14)
        Me.Label29.TabIndex = 1770
        Me.Label29.Text = "City or town"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(100, 196)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(18, 14)
        Me.Label30.TabIndex = 1769
        Me.Label30.Text = "11"
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.AcceptsReturn = True
        Me.txtFilerPhone.BackColor = System.Drawing.Color.White
        Me.txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerPhone.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerPhone.Location = New System.Drawing.Point(528, 179)
        Me.txtFilerPhone.MaxLength = 0
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerPhone.Size = New System.Drawing.Size(150, 14)
        Me.txtFilerPhone.TabIndex = 1768
        Me.txtFilerPhone.TabStop = False
        Me.txtFilerPhone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(526, 163)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(108, 14)
        Me.Label12.TabIndex = 1766
        Me.Label12.Text = "Contact telephone number"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(118, 163)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(170, 14)
        Me.Label1.TabIndex = 1764
        Me.Label1.Text = "Street address (including room or suite no.)"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(100, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(13, 14)
        Me.Label7.TabIndex = 1763
        Me.Label7.Text = "9"
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.AcceptsReturn = True
        Me.txtFilerAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(120, 179)
        Me.txtFilerAddressLine1.MaxLength = 0
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(196, 14)
        Me.txtFilerAddressLine1.TabIndex = 349
        Me.txtFilerAddressLine1.TabStop = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label38.Location = New System.Drawing.Point(526, 130)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(144, 14)
        Me.Label38.TabIndex = 388
        Me.Label38.Text = "Employer identification number (EIN)"
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.AcceptsReturn = True
        Me.txtFilerAddressLine2.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(318, 179)
        Me.txtFilerAddressLine2.MaxLength = 0
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(162, 14)
        Me.txtFilerAddressLine2.TabIndex = 350
        Me.txtFilerAddressLine2.TabStop = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label25.Location = New System.Drawing.Point(100, 130)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(13, 14)
        Me.Label25.TabIndex = 1762
        Me.Label25.Text = "7"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(118, 130)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(75, 14)
        Me.Label26.TabIndex = 1761
        Me.Label26.Text = "Name of employer"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(50, 116)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(267, 14)
        Me.Label24.TabIndex = 1760
        Me.Label24.Text = "Applicable Large Employer Member (Employer)"
        '
        'txtRecipientAddressZip
        '
        Me.txtRecipientAddressZip.AcceptsReturn = True
        Me.txtRecipientAddressZip.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressZip.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressZip.Location = New System.Drawing.Point(528, 96)
        Me.txtRecipientAddressZip.MaxLength = 0
        Me.txtRecipientAddressZip.Name = "txtRecipientAddressZip"
        Me.txtRecipientAddressZip.ReadOnly = True
        Me.txtRecipientAddressZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressZip.Size = New System.Drawing.Size(150, 14)
        Me.txtRecipientAddressZip.TabIndex = 1759
        Me.txtRecipientAddressZip.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(526, 80)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(153, 14)
        Me.Label22.TabIndex = 1758
        Me.Label22.Text = "Country and ZIP or foreign postal code"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label23.Location = New System.Drawing.Point(508, 80)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(16, 14)
        Me.Label23.TabIndex = 1757
        Me.Label23.Text = "6"
        '
        'txtRecipientAddressState
        '
        Me.txtRecipientAddressState.AcceptsReturn = True
        Me.txtRecipientAddressState.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressState.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressState.Location = New System.Drawing.Point(330, 96)
        Me.txtRecipientAddressState.MaxLength = 0
        Me.txtRecipientAddressState.Name = "txtRecipientAddressState"
        Me.txtRecipientAddressState.ReadOnly = True
        Me.txtRecipientAddressState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressState.Size = New System.Drawing.Size(150, 14)
        Me.txtRecipientAddressState.TabIndex = 1756
        Me.txtRecipientAddressState.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(330, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(71, 14)
        Me.Label15.TabIndex = 1755
        Me.Label15.Text = "State or province"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(312, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(16, 14)
        Me.Label16.TabIndex = 1754
        Me.Label16.Text = "5"
        '
        'txtRecipientAddressCity
        '
        Me.txtRecipientAddressCity.AcceptsReturn = True
        Me.txtRecipientAddressCity.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressCity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressCity.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressCity.Location = New System.Drawing.Point(120, 96)
        Me.txtRecipientAddressCity.MaxLength = 0
        Me.txtRecipientAddressCity.Name = "txtRecipientAddressCity"
        Me.txtRecipientAddressCity.ReadOnly = True
        Me.txtRecipientAddressCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressCity.Size = New System.Drawing.Size(175, 14)
        Me.txtRecipientAddressCity.TabIndex = 487
        Me.txtRecipientAddressCity.TabStop = False
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.AcceptsReturn = True
        Me.txtRecipientAddressLine2.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(414, 63)
        Me.txtRecipientAddressLine2.MaxLength = 0
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(264, 14)
        Me.txtRecipientAddressLine2.TabIndex = 486
        Me.txtRecipientAddressLine2.TabStop = False
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.AcceptsReturn = True
        Me.txtRecipientAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(120, 63)
        Me.txtRecipientAddressLine1.MaxLength = 0
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(290, 14)
        Me.txtRecipientAddressLine1.TabIndex = 485
        Me.txtRecipientAddressLine1.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(118, 80)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(51, 14)
        Me.Label33.TabIndex = 379
        Me.Label33.Text = "City or town"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(100, 80)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(16, 14)
        Me.Label18.TabIndex = 369
        Me.Label18.Text = "4"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(508, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(13, 14)
        Me.Label9.TabIndex = 1411
        Me.Label9.Text = "2"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(118, 47)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(161, 14)
        Me.Label32.TabIndex = 378
        Me.Label32.Text = "Street address (including apartment no.) "
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(100, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(13, 14)
        Me.Label17.TabIndex = 368
        Me.Label17.Text = "3"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(526, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(116, 14)
        Me.Label11.TabIndex = 388
        Me.Label11.Text = "Social security number (SSN)"
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.AcceptsReturn = True
        Me.txtRecipientNameSuffix.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameSuffix.Enabled = False
        Me.txtRecipientNameSuffix.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameSuffix.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(460, 10)
        Me.txtRecipientNameSuffix.MaxLength = 3
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(25, 14)
        Me.txtRecipientNameSuffix.TabIndex = 397
        Me.txtRecipientNameSuffix.TabStop = False
        Me.txtRecipientNameSuffix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtRecipientNameSuffix.Visible = False
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.AcceptsReturn = True
        Me.txtRecipientNameFirst.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameFirst.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameFirst.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(120, 30)
        Me.txtRecipientNameFirst.MaxLength = 40
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(154, 14)
        Me.txtRecipientNameFirst.TabIndex = 394
        Me.txtRecipientNameFirst.TabStop = False
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.AcceptsReturn = True
        Me.txtRecipientNameLast.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameLast.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameLast.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(300, 30)
        Me.txtRecipientNameLast.MaxLength = 40
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(180, 14)
        Me.txtRecipientNameLast.TabIndex = 396
        Me.txtRecipientNameLast.TabStop = False
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.AcceptsReturn = True
        Me.txtRecipientNameMiddleInitial.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameMiddleInitial.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameMiddleInitial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(277, 30)
        Me.txtRecipientNameMiddleInitial.MaxLength = 1
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(20, 14)
        Me.txtRecipientNameMiddleInitial.TabIndex = 395
        Me.txtRecipientNameMiddleInitial.TabStop = False
        Me.txtRecipientNameMiddleInitial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label37.Location = New System.Drawing.Point(118, 14)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(219, 14)
        Me.Label37.TabIndex = 1409
        Me.Label37.Text = "Name of employeee (first name, middle initial, last name) "
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(508, 130)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(13, 14)
        Me.Label20.TabIndex = 1411
        Me.Label20.Text = "8"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(508, 163)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(19, 14)
        Me.Label10.TabIndex = 1767
        Me.Label10.Text = "10"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(508, 196)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(19, 14)
        Me.Label14.TabIndex = 1775
        Me.Label14.Text = "13"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label102)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(5, 247)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(111, 129)
        Me.Panel1.TabIndex = 1794
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label35.Location = New System.Drawing.Point(-1, 88)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(112, 40)
        Me.Label35.TabIndex = 1855
        Me.Label35.Text = "16.  Section 4980H Safe Harbor and Other Relief (enter code,if applicable)"
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label102.Location = New System.Drawing.Point(-1, 20)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(110, 28)
        Me.Label102.TabIndex = 1853
        Me.Label102.Text = "14.  Offer of Coverage (enter required code)"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label39.Location = New System.Drawing.Point(-1, 50)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(110, 39)
        Me.Label39.TabIndex = 1851
        Me.Label39.Text = "15.  Employee Required Contribution (see instructions) "
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(137, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(49, 27)
        Me.Panel2.TabIndex = 1781
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.Panel205)
        Me.TabPage2.Controls.Add(Me.Panel189)
        Me.TabPage2.Controls.Add(Me.Panel173)
        Me.TabPage2.Controls.Add(Me.Panel157)
        Me.TabPage2.Controls.Add(Me.Panel46)
        Me.TabPage2.Controls.Add(Me.Panel140)
        Me.TabPage2.Controls.Add(Me.Panel12)
        Me.TabPage2.Controls.Add(Me.lblL34_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL34_LastName)
        Me.TabPage2.Controls.Add(Me.lblL34_MI)
        Me.TabPage2.Controls.Add(Me.lblL34_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL33_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL33_LastName)
        Me.TabPage2.Controls.Add(Me.lblL33_MI)
        Me.TabPage2.Controls.Add(Me.lblL33_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL32_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL32_LastName)
        Me.TabPage2.Controls.Add(Me.lblL32_MI)
        Me.TabPage2.Controls.Add(Me.lblL32_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL31_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL31_LastName)
        Me.TabPage2.Controls.Add(Me.lblL31_MI)
        Me.TabPage2.Controls.Add(Me.lblL31_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL30_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL30_LastName)
        Me.TabPage2.Controls.Add(Me.lblL30_MI)
        Me.TabPage2.Controls.Add(Me.lblL30_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL29_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL29_LastName)
        Me.TabPage2.Controls.Add(Me.lblL29_MI)
        Me.TabPage2.Controls.Add(Me.lblL29_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL28_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL28_LastName)
        Me.TabPage2.Controls.Add(Me.lblL28_MI)
        Me.TabPage2.Controls.Add(Me.lblL28_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL27_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL27_LastName)
        Me.TabPage2.Controls.Add(Me.lblL27_MI)
        Me.TabPage2.Controls.Add(Me.lblL27_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL26_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL26_LastName)
        Me.TabPage2.Controls.Add(Me.lblL26_MI)
        Me.TabPage2.Controls.Add(Me.lblL26_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL25_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL25_LastName)
        Me.TabPage2.Controls.Add(Me.lblL25_MI)
        Me.TabPage2.Controls.Add(Me.lblL25_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL24_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL24_LastName)
        Me.TabPage2.Controls.Add(Me.lblL24_MI)
        Me.TabPage2.Controls.Add(Me.lblL24_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL23_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL23_LastName)
        Me.TabPage2.Controls.Add(Me.lblL23_MI)
        Me.TabPage2.Controls.Add(Me.lblL23_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL22_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL22_LastName)
        Me.TabPage2.Controls.Add(Me.lblL22_MI)
        Me.TabPage2.Controls.Add(Me.lblL22_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL21_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL21_LastName)
        Me.TabPage2.Controls.Add(Me.lblL21_MI)
        Me.TabPage2.Controls.Add(Me.lblL21_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL20_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL20_LastName)
        Me.TabPage2.Controls.Add(Me.lblL20_MI)
        Me.TabPage2.Controls.Add(Me.lblL20_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL19_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL19_LastName)
        Me.TabPage2.Controls.Add(Me.lblL19_MI)
        Me.TabPage2.Controls.Add(Me.lblL19_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL18_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL18_LastName)
        Me.TabPage2.Controls.Add(Me.lblL18_MI)
        Me.TabPage2.Controls.Add(Me.lblL18_FirstName)
        Me.TabPage2.Controls.Add(Me.lblL17_Suffix)
        Me.TabPage2.Controls.Add(Me.lblL17_LastName)
        Me.TabPage2.Controls.Add(Me.lblL17_MI)
        Me.TabPage2.Controls.Add(Me.Label100)
        Me.TabPage2.Controls.Add(Me.lblL17_FirstName)
        Me.TabPage2.Controls.Add(Me.Panel190)
        Me.TabPage2.Controls.Add(Me.Panel191)
        Me.TabPage2.Controls.Add(Me.Panel192)
        Me.TabPage2.Controls.Add(Me.Panel193)
        Me.TabPage2.Controls.Add(Me.Panel194)
        Me.TabPage2.Controls.Add(Me.Panel195)
        Me.TabPage2.Controls.Add(Me.Panel196)
        Me.TabPage2.Controls.Add(Me.Panel197)
        Me.TabPage2.Controls.Add(Me.Panel198)
        Me.TabPage2.Controls.Add(Me.Panel199)
        Me.TabPage2.Controls.Add(Me.Panel200)
        Me.TabPage2.Controls.Add(Me.Panel201)
        Me.TabPage2.Controls.Add(Me.Panel202)
        Me.TabPage2.Controls.Add(Me.Panel203)
        Me.TabPage2.Controls.Add(Me.Panel204)
        Me.TabPage2.Controls.Add(Me.Panel174)
        Me.TabPage2.Controls.Add(Me.Panel175)
        Me.TabPage2.Controls.Add(Me.Panel176)
        Me.TabPage2.Controls.Add(Me.Panel177)
        Me.TabPage2.Controls.Add(Me.Panel178)
        Me.TabPage2.Controls.Add(Me.Panel179)
        Me.TabPage2.Controls.Add(Me.Panel180)
        Me.TabPage2.Controls.Add(Me.Panel181)
        Me.TabPage2.Controls.Add(Me.Panel182)
        Me.TabPage2.Controls.Add(Me.Panel183)
        Me.TabPage2.Controls.Add(Me.Panel184)
        Me.TabPage2.Controls.Add(Me.Panel185)
        Me.TabPage2.Controls.Add(Me.Panel186)
        Me.TabPage2.Controls.Add(Me.Panel187)
        Me.TabPage2.Controls.Add(Me.Panel188)
        Me.TabPage2.Controls.Add(Me.Panel158)
        Me.TabPage2.Controls.Add(Me.Panel159)
        Me.TabPage2.Controls.Add(Me.Panel160)
        Me.TabPage2.Controls.Add(Me.Panel161)
        Me.TabPage2.Controls.Add(Me.Panel162)
        Me.TabPage2.Controls.Add(Me.Panel163)
        Me.TabPage2.Controls.Add(Me.Panel164)
        Me.TabPage2.Controls.Add(Me.Panel165)
        Me.TabPage2.Controls.Add(Me.Panel166)
        Me.TabPage2.Controls.Add(Me.Panel167)
        Me.TabPage2.Controls.Add(Me.Panel168)
        Me.TabPage2.Controls.Add(Me.Panel169)
        Me.TabPage2.Controls.Add(Me.Panel170)
        Me.TabPage2.Controls.Add(Me.Panel171)
        Me.TabPage2.Controls.Add(Me.Panel172)
        Me.TabPage2.Controls.Add(Me.Panel47)
        Me.TabPage2.Controls.Add(Me.Panel48)
        Me.TabPage2.Controls.Add(Me.Panel144)
        Me.TabPage2.Controls.Add(Me.Panel145)
        Me.TabPage2.Controls.Add(Me.Panel146)
        Me.TabPage2.Controls.Add(Me.Panel147)
        Me.TabPage2.Controls.Add(Me.Panel148)
        Me.TabPage2.Controls.Add(Me.Panel149)
        Me.TabPage2.Controls.Add(Me.Panel150)
        Me.TabPage2.Controls.Add(Me.Panel151)
        Me.TabPage2.Controls.Add(Me.Panel152)
        Me.TabPage2.Controls.Add(Me.Panel153)
        Me.TabPage2.Controls.Add(Me.Panel154)
        Me.TabPage2.Controls.Add(Me.Panel155)
        Me.TabPage2.Controls.Add(Me.Panel156)
        Me.TabPage2.Controls.Add(Me.Panel26)
        Me.TabPage2.Controls.Add(Me.Panel28)
        Me.TabPage2.Controls.Add(Me.Panel29)
        Me.TabPage2.Controls.Add(Me.Panel32)
        Me.TabPage2.Controls.Add(Me.Panel33)
        Me.TabPage2.Controls.Add(Me.Panel34)
        Me.TabPage2.Controls.Add(Me.Panel35)
        Me.TabPage2.Controls.Add(Me.Panel36)
        Me.TabPage2.Controls.Add(Me.Panel39)
        Me.TabPage2.Controls.Add(Me.Panel40)
        Me.TabPage2.Controls.Add(Me.Panel41)
        Me.TabPage2.Controls.Add(Me.Panel42)
        Me.TabPage2.Controls.Add(Me.Panel43)
        Me.TabPage2.Controls.Add(Me.Panel44)
        Me.TabPage2.Controls.Add(Me.Panel45)
        Me.TabPage2.Controls.Add(Me.Panel20)
        Me.TabPage2.Controls.Add(Me.Panel21)
        Me.TabPage2.Controls.Add(Me.Panel22)
        Me.TabPage2.Controls.Add(Me.Panel23)
        Me.TabPage2.Controls.Add(Me.Panel24)
        Me.TabPage2.Controls.Add(Me.Panel25)
        Me.TabPage2.Controls.Add(Me.Panel10)
        Me.TabPage2.Controls.Add(Me.Panel15)
        Me.TabPage2.Controls.Add(Me.Panel17)
        Me.TabPage2.Controls.Add(Me.Panel19)
        Me.TabPage2.Controls.Add(Me.Panel9)
        Me.TabPage2.Controls.Add(Me.Panel141)
        Me.TabPage2.Controls.Add(Me.Panel142)
        Me.TabPage2.Controls.Add(Me.Panel143)
        Me.TabPage2.Controls.Add(Me.Panel136)
        Me.TabPage2.Controls.Add(Me.Panel137)
        Me.TabPage2.Controls.Add(Me.Panel138)
        Me.TabPage2.Controls.Add(Me.Panel139)
        Me.TabPage2.Controls.Add(Me.Panel134)
        Me.TabPage2.Controls.Add(Me.Panel135)
        Me.TabPage2.Controls.Add(Me.Panel133)
        Me.TabPage2.Controls.Add(Me.Panel132)
        Me.TabPage2.Controls.Add(Me.Panel7)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.Label118)
        Me.TabPage2.Controls.Add(Me.chkIsCOVERAGE)
        Me.TabPage2.Controls.Add(Me.Panel49)
        Me.TabPage2.Controls.Add(Me.Panel51)
        Me.TabPage2.Controls.Add(Me.Panel38)
        Me.TabPage2.Controls.Add(Me.Panel31)
        Me.TabPage2.Controls.Add(Me.Panel8)
        Me.TabPage2.Controls.Add(Me.Panel50)
        Me.TabPage2.Controls.Add(Me.Panel37)
        Me.TabPage2.Controls.Add(Me.Panel30)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(754, 379)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "                         Part III                         "
        '
        'Panel205
        '
        Me.Panel205.BackColor = System.Drawing.Color.Transparent
        Me.Panel205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel205.Controls.Add(Me.txtL22_Name)
        Me.Panel205.Controls.Add(Me.Label73)
        Me.Panel205.Location = New System.Drawing.Point(6, 284)
        Me.Panel205.Name = "Panel205"
        Me.Panel205.Size = New System.Drawing.Size(179, 32)
        Me.Panel205.TabIndex = 121
        '
        'txtL22_Name
        '
        Me.txtL22_Name.AcceptsReturn = True
        Me.txtL22_Name.BackColor = System.Drawing.Color.White
        Me.txtL22_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL22_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL22_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL22_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL22_Name.Location = New System.Drawing.Point(2, 14)
        Me.txtL22_Name.MaxLength = 0
        Me.txtL22_Name.Name = "txtL22_Name"
        Me.txtL22_Name.ReadOnly = True
        Me.txtL22_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL22_Name.Size = New System.Drawing.Size(173, 13)
        Me.txtL22_Name.TabIndex = 0
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label73.Location = New System.Drawing.Point(0, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(19, 14)
        Me.Label73.TabIndex = 476
        Me.Label73.Text = "22"
        '
        'Panel189
        '
        Me.Panel189.BackColor = System.Drawing.Color.Transparent
        Me.Panel189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel189.Controls.Add(Me.txtL21_Name)
        Me.Panel189.Controls.Add(Me.Label72)
        Me.Panel189.Location = New System.Drawing.Point(6, 253)
        Me.Panel189.Name = "Panel189"
        Me.Panel189.Size = New System.Drawing.Size(179, 32)
        Me.Panel189.TabIndex = 105
        '
        'txtL21_Name
        '
        Me.txtL21_Name.AcceptsReturn = True
        Me.txtL21_Name.BackColor = System.Drawing.Color.White
        Me.txtL21_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL21_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL21_Name.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtL21_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL21_Name.Location = New System.Drawing.Point(2, 14)
        Me.txtL21_Name.MaxLength = 0
        Me.txtL21_Name.Name = "txtL21_Name"
        Me.txtL21_Name.ReadOnly = True
        Me.txtL21_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL21_Name.Size = New System.Drawing.Size(173, 13)
        Me.txtL21_Name.TabIndex = 0
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label72.Location = New System.Drawing.Point(0, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(19, 14)
        Me.Label72.TabIndex = 476
        Me.Label72.Text = "21"
        '
        'Panel173
        '
        Me.Panel173.BackColor = System.Drawing.Color.Transparent
        Me.Panel173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel173.Controls.Add(Me.txtL20_Name)
        Me.Panel173.Controls.Add(Me.Label69)
        Me.Panel173.Location = New System.Drawing.Point(6, 222)
        Me.Panel173.Name = "Panel173"

    End Sub

End Class
