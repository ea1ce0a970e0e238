Partial Class TaxPrint
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lbTruncateSsn = New System.Windows.Forms.Label()
        Me.chkTotal = New System.Windows.Forms.CheckBox()
        Me.chkVoid = New System.Windows.Forms.CheckBox()
        Me.fraCopy = New System.Windows.Forms.GroupBox()
        Me.fraPage1094C = New System.Windows.Forms.Panel()
        Me.optPage1 = New System.Windows.Forms.RadioButton()
        Me.optPage2 = New System.Windows.Forms.RadioButton()
        Me.optPage3 = New System.Windows.Forms.RadioButton()
        Me.opt2 = New System.Windows.Forms.RadioButton()
        Me.opt1 = New System.Windows.Forms.RadioButton()
        Me.chkContinuation = New System.Windows.Forms.CheckBox()
        Me.chkBB = New System.Windows.Forms.CheckBox()
        Me.chk2 = New System.Windows.Forms.CheckBox()
        Me.chk1 = New System.Windows.Forms.CheckBox()
        Me.chkD = New System.Windows.Forms.CheckBox()
        Me.chkC = New System.Windows.Forms.CheckBox()
        Me.chkB = New System.Windows.Forms.CheckBox()
        Me.chkA = New System.Windows.Forms.CheckBox()
        Me.optB = New System.Windows.Forms.RadioButton()
        Me.optC = New System.Windows.Forms.RadioButton()
        Me.fraOrientation = New System.Windows.Forms.Panel()
        Me.optLandscape = New System.Windows.Forms.RadioButton()
        Me.optPortrait = New System.Windows.Forms.RadioButton()
        Me.optD = New System.Windows.Forms.RadioButton()
        Me.optB2 = New System.Windows.Forms.RadioButton()
        Me.chkB2 = New System.Windows.Forms.CheckBox()
        Me.optA = New System.Windows.Forms.RadioButton()
        Me.cboState = New System.Windows.Forms.ComboBox()
        Me.cboPayer = New System.Windows.Forms.ComboBox()
        Me.cboState3C = New System.Windows.Forms.ComboBox()
        Me.cboYear = New System.Windows.Forms.ComboBox()
        Me.cboYearW2C = New System.Windows.Forms.ComboBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.cmdPreview = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.cmdDown = New System.Windows.Forms.Button()
        Me.cmdUp = New System.Windows.Forms.Button()
        Me.cmdSelectAll = New System.Windows.Forms.Button()
        Me.cmdTestPrint = New System.Windows.Forms.Button()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.optTop = New System.Windows.Forms.RadioButton()
        Me.optBottom = New System.Windows.Forms.RadioButton()
        Me.fra1099 = New System.Windows.Forms.GroupBox()
        Me.cbNEC = New System.Windows.Forms.ComboBox()
        Me.lbNEC = New System.Windows.Forms.Label()
        Me.opt1096 = New System.Windows.Forms.CheckBox()
        Me.chkCorrected = New System.Windows.Forms.CheckBox()
        Me.cboTaxForm = New System.Windows.Forms.ComboBox()
        Me.chkEfile = New System.Windows.Forms.CheckBox()
        Me.FraSSN = New System.Windows.Forms.GroupBox()
        Me.optYes = New System.Windows.Forms.RadioButton()
        Me.optNo = New System.Windows.Forms.RadioButton()
        Me.chkPrintInstructions = New System.Windows.Forms.CheckBox()
        Me.fraPrinting = New System.Windows.Forms.GroupBox()
        Me.Picture1 = New System.Windows.Forms.Panel()
        Me.optPreprinted = New System.Windows.Forms.RadioButton()
        Me.optLaser = New System.Windows.Forms.RadioButton()
        Me.fraFormat = New System.Windows.Forms.GroupBox()
        Me.Picture3 = New System.Windows.Forms.Panel()
        Me.opt4Vert = New System.Windows.Forms.RadioButton()
        Me.opt4Horiz = New System.Windows.Forms.RadioButton()
        Me.opt3Up = New System.Windows.Forms.RadioButton()
        Me.opt2Up = New System.Windows.Forms.RadioButton()
        Me.Frame10 = New System.Windows.Forms.GroupBox()
        Me.opt99A = New System.Windows.Forms.RadioButton()
        Me.opt99B = New System.Windows.Forms.RadioButton()
        Me.opt99DIV = New System.Windows.Forms.RadioButton()
        Me.opt99INT = New System.Windows.Forms.RadioButton()
        Me.opt99MISC = New System.Windows.Forms.RadioButton()
        Me.opt99PATR = New System.Windows.Forms.RadioButton()
        Me.opt99R = New System.Windows.Forms.RadioButton()
        Me.opt99S = New System.Windows.Forms.RadioButton()
        Me.opt99C = New System.Windows.Forms.RadioButton()
        Me.opt99LTC = New System.Windows.Forms.RadioButton()
        Me.opt99MSA = New System.Windows.Forms.RadioButton()
        Me.opt99OID = New System.Windows.Forms.RadioButton()
        Me.opt99G = New System.Windows.Forms.RadioButton()
        Me.opt99Q = New System.Windows.Forms.RadioButton()
        Me.opt99H = New System.Windows.Forms.RadioButton()
        Me.opt99CAP = New System.Windows.Forms.RadioButton()
        Me.Frame7 = New System.Windows.Forms.GroupBox()
        Me.optW2 = New System.Windows.Forms.RadioButton()
        Me.optW2C = New System.Windows.Forms.RadioButton()
        Me.optW3 = New System.Windows.Forms.RadioButton()
        Me.optW3C = New System.Windows.Forms.RadioButton()
        Me.txtSort = New System.Windows.Forms.TextBox()
        Me.fra96Info = New System.Windows.Forms.GroupBox()
        Me.cboMethod = New System.Windows.Forms.ComboBox()
        Me.txtCount = New System.Windows.Forms.TextBox()
        Me.txtAmt = New System.Windows.Forms.TextBox()
        Me.txtFedTax = New System.Windows.Forms.TextBox()
        Me.txtPrinted = New System.Windows.Forms.TextBox()
        Me.lblMethod = New System.Windows.Forms.Label()
        Me.lblFormsFiled = New System.Windows.Forms.Label()
        Me.lblTotalAmount = New System.Windows.Forms.Label()
        Me.lblFedTax = New System.Windows.Forms.Label()
        Me.lblFormsPrinted = New System.Windows.Forms.Label()
        Me.lblState = New System.Windows.Forms.Label()
        Me.lstTemp = New System.Windows.Forms.ListBox()
        Me.txtTrans = New System.Windows.Forms.TextBox()
        Me.fraPayees = New System.Windows.Forms.GroupBox()
        Me.fraThreshold = New System.Windows.Forms.GroupBox()
        Me.txtThreshold = New System.Windows.Forms.TextBox()
        Me.txtTwipUpDown2 = New System.Windows.Forms.TextBox()
        Me.txtTwip2ndForm = New System.Windows.Forms.TextBox()
        Me.txtTwipLeftRight = New System.Windows.Forms.TextBox()
        Me.txtTwipUpDown1 = New System.Windows.Forms.TextBox()
        Me.txtCompList = New System.Windows.Forms.TextBox()
        Me.txtCompID = New System.Windows.Forms.TextBox()
        Me.lstPrinted = New System.Windows.Forms.ListBox()
        Me.fraAlign = New System.Windows.Forms.GroupBox()
        Me.cmdAlign = New System.Windows.Forms.Button()
        Me.cboForm2Alignment = New System.Windows.Forms.ComboBox()
        Me.cboLeftRight = New System.Windows.Forms.ComboBox()
        Me.cboLineUpDown = New System.Windows.Forms.ComboBox()
        Me.lbl2ndForm = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.txtRecipId = New System.Windows.Forms.TextBox()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.lstPayees = New System.Windows.Forms.ListBox()
        Me.cboSort = New System.Windows.Forms.ComboBox()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.opt1094C = New System.Windows.Forms.RadioButton()
        Me.opt1094B = New System.Windows.Forms.RadioButton()
        Me.opt1095C = New System.Windows.Forms.RadioButton()
        Me.opt1095B = New System.Windows.Forms.RadioButton()
        Me.opt98 = New System.Windows.Forms.RadioButton()
        Me.opt3921 = New System.Windows.Forms.RadioButton()
        Me.opt3922 = New System.Windows.Forms.RadioButton()
        Me.opt5498ESA = New System.Windows.Forms.RadioButton()
        Me.optW2G = New System.Windows.Forms.RadioButton()
        Me.opt5498 = New System.Windows.Forms.RadioButton()
        Me.opt98T = New System.Windows.Forms.RadioButton()
        Me.opt98E = New System.Windows.Forms.RadioButton()
        Me.opt5498MSA = New System.Windows.Forms.RadioButton()
        Me.txtLink = New System.Windows.Forms.TextBox()
        Me.lstSSN = New System.Windows.Forms.ListBox()
        Me.fraYear = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.fraYearW2C = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.chkSecondForm = New System.Windows.Forms.CheckBox()
        Me.lblTopList = New System.Windows.Forms.Label()
        Me.lblBottomList = New System.Windows.Forms.Label()
        Me.lbMoveRecipient = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblAnalysis = New System.Windows.Forms.Label()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lbSort = New System.Windows.Forms.Label()
        Me.lbPayer = New System.Windows.Forms.Label()
        Me.txtStateId = New System.Windows.Forms.TextBox()
        Me.lblStateCorrect = New System.Windows.Forms.Label()
        Me.lblStateIdCorrect = New System.Windows.Forms.Label()
        Me.lblStateReported = New System.Windows.Forms.Label()
        Me.lblStateIdReported = New System.Windows.Forms.Label()
        Me.btCallView = New System.Windows.Forms.Button()
        Me.fraCopy.SuspendLayout()
        Me.fraPage1094C.SuspendLayout()
        Me.fraOrientation.SuspendLayout()
        Me.fra1099.SuspendLayout()
        Me.FraSSN.SuspendLayout()
        Me.fraPrinting.SuspendLayout()
        Me.Picture1.SuspendLayout()
        Me.fraFormat.SuspendLayout()
        Me.Picture3.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.fra96Info.SuspendLayout()
        Me.fraPayees.SuspendLayout()
        Me.fraThreshold.SuspendLayout()
        Me.fraAlign.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.fraYear.SuspendLayout()
        Me.fraYearW2C.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbTruncateSsn
        '
        Me.lbTruncateSsn.AutoSize = True
        Me.lbTruncateSsn.BackColor = System.Drawing.SystemColors.Menu
        Me.lbTruncateSsn.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbTruncateSsn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTruncateSsn.ForeColor = System.Drawing.Color.Red
        Me.lbTruncateSsn.Location = New System.Drawing.Point(14, 18)
        Me.lbTruncateSsn.Name = "lbTruncateSsn"
        Me.lbTruncateSsn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbTruncateSsn.Size = New System.Drawing.Size(304, 14)
        Me.lbTruncateSsn.TabIndex = 110
        Me.lbTruncateSsn.Text = "Show only the last 4 digits of SSN on recipient's copy?"
        '
        'chkTotal
        '
        Me.chkTotal.AutoSize = True
        Me.chkTotal.BackColor = System.Drawing.SystemColors.Menu
        Me.chkTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTotal.Location = New System.Drawing.Point(335, 489)
        Me.chkTotal.Name = "chkTotal"
        Me.chkTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTotal.Size = New System.Drawing.Size(185, 18)
        Me.chkTotal.TabIndex = 99
        Me.chkTotal.TabStop = False
        Me.chkTotal.Text = "Print total on last blank form "
        Me.chkTotal.UseVisualStyleBackColor = False
        Me.chkTotal.Visible = False
        '
        'chkVoid
        '
        Me.chkVoid.BackColor = System.Drawing.SystemColors.Menu
        Me.chkVoid.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkVoid.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.chkVoid.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkVoid.Location = New System.Drawing.Point(580, 522)
        Me.chkVoid.Name = "chkVoid"
        Me.chkVoid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkVoid.Size = New System.Drawing.Size(79, 17)
        Me.chkVoid.TabIndex = 97
        Me.chkVoid.TabStop = False
        Me.chkVoid.Text = "Print Void (X) on blank form"
        Me.chkVoid.UseVisualStyleBackColor = False
        Me.chkVoid.Visible = False
        '
        'fraCopy
        '
        Me.fraCopy.BackColor = System.Drawing.SystemColors.Menu
        Me.fraCopy.Controls.Add(Me.fraPage1094C)
        Me.fraCopy.Controls.Add(Me.opt2)
        Me.fraCopy.Controls.Add(Me.opt1)
        Me.fraCopy.Controls.Add(Me.chkContinuation)
        Me.fraCopy.Controls.Add(Me.chkBB)
        Me.fraCopy.Controls.Add(Me.chk2)
        Me.fraCopy.Controls.Add(Me.chk1)
        Me.fraCopy.Controls.Add(Me.chkD)
        Me.fraCopy.Controls.Add(Me.chkC)
        Me.fraCopy.Controls.Add(Me.chkB)
        Me.fraCopy.Controls.Add(Me.chkA)
        Me.fraCopy.Controls.Add(Me.optB)
        Me.fraCopy.Controls.Add(Me.optC)
        Me.fraCopy.Controls.Add(Me.fraOrientation)
        Me.fraCopy.Controls.Add(Me.optD)
        Me.fraCopy.Controls.Add(Me.optB2)
        Me.fraCopy.Controls.Add(Me.chkB2)
        Me.fraCopy.Controls.Add(Me.optA)
        Me.fraCopy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraCopy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fraCopy.Location = New System.Drawing.Point(327, 302)
        Me.fraCopy.Name = "fraCopy"
        Me.fraCopy.Padding = New System.Windows.Forms.Padding(0)
        Me.fraCopy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCopy.Size = New System.Drawing.Size(187, 164)
        Me.fraCopy.TabIndex = 87
        Me.fraCopy.TabStop = False
        Me.fraCopy.Text = "Copy"
        '
        'fraPage1094C
        '
        Me.fraPage1094C.BackColor = System.Drawing.SystemColors.Menu
        Me.fraPage1094C.Controls.Add(Me.optPage1)
        Me.fraPage1094C.Controls.Add(Me.optPage2)
        Me.fraPage1094C.Controls.Add(Me.optPage3)
        Me.fraPage1094C.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraPage1094C.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPage1094C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPage1094C.Location = New System.Drawing.Point(120, 10)
        Me.fraPage1094C.Name = "fraPage1094C"
        Me.fraPage1094C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPage1094C.Size = New System.Drawing.Size(74, 65)
        Me.fraPage1094C.TabIndex = 132
        Me.fraPage1094C.Visible = False
        '
        'optPage1
        '
        Me.optPage1.BackColor = System.Drawing.SystemColors.Menu
        Me.optPage1.Checked = True
        Me.optPage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPage1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPage1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPage1.Location = New System.Drawing.Point(4, 6)
        Me.optPage1.Name = "optPage1"
        Me.optPage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPage1.Size = New System.Drawing.Size(66, 17)
        Me.optPage1.TabIndex = 135
        Me.optPage1.TabStop = True
        Me.optPage1.Text = "Part I && II"
        Me.optPage1.UseVisualStyleBackColor = False
        '
        'optPage2
        '
        Me.optPage2.BackColor = System.Drawing.SystemColors.Menu
        Me.optPage2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPage2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPage2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPage2.Location = New System.Drawing.Point(4, 24)
        Me.optPage2.Name = "optPage2"
        Me.optPage2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPage2.Size = New System.Drawing.Size(65, 17)
        Me.optPage2.TabIndex = 134
        Me.optPage2.TabStop = True
        Me.optPage2.Text = "Part III"
        Me.optPage2.UseVisualStyleBackColor = False
        '
        'optPage3
        '
        Me.optPage3.BackColor = System.Drawing.SystemColors.Menu
        Me.optPage3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPage3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPage3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPage3.Location = New System.Drawing.Point(4, 43)
        Me.optPage3.Name = "optPage3"
        Me.optPage3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPage3.Size = New System.Drawing.Size(65, 17)
        Me.optPage3.TabIndex = 133
        Me.optPage3.TabStop = True
        Me.optPage3.Text = "Part IV"
        Me.optPage3.UseVisualStyleBackColor = False
        '
        'opt2
        '
        Me.opt2.AutoSize = True
        Me.opt2.BackColor = System.Drawing.SystemColors.Menu
        Me.opt2.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.opt2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt2.Location = New System.Drawing.Point(14, 122)
        Me.opt2.Name = "opt2"
        Me.opt2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt2.Size = New System.Drawing.Size(62, 18)
        Me.opt2.TabIndex = 142
        Me.opt2.TabStop = True
        Me.opt2.Text = "Copy 2"
        Me.opt2.UseVisualStyleBackColor = False
        '
        'opt1
        '
        Me.opt1.AutoSize = True
        Me.opt1.BackColor = System.Drawing.SystemColors.Menu
        Me.opt1.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.opt1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt1.Location = New System.Drawing.Point(14, 102)
        Me.opt1.Name = "opt1"
        Me.opt1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt1.Size = New System.Drawing.Size(62, 18)
        Me.opt1.TabIndex = 141
        Me.opt1.TabStop = True
        Me.opt1.Text = "Copy 1"
        Me.opt1.UseVisualStyleBackColor = False
        '
        'chkContinuation
        '
        Me.chkContinuation.AutoSize = True
        Me.chkContinuation.BackColor = System.Drawing.SystemColors.Menu
        Me.chkContinuation.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkContinuation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkContinuation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkContinuation.Location = New System.Drawing.Point(11, 140)
        Me.chkContinuation.Name = "chkContinuation"
        Me.chkContinuation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkContinuation.Size = New System.Drawing.Size(115, 18)
        Me.chkContinuation.TabIndex = 131
        Me.chkContinuation.TabStop = False
        Me.chkContinuation.Text = "Continuation Form "
        Me.chkContinuation.UseVisualStyleBackColor = False
        Me.chkContinuation.Visible = False
        '
        'chkBB
        '
        Me.chkBB.BackColor = System.Drawing.SystemColors.Menu
        Me.chkBB.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBB.Location = New System.Drawing.Point(88, 102)
        Me.chkBB.Name = "chkBB"
        Me.chkBB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBB.Size = New System.Drawing.Size(60, 14)
        Me.chkBB.TabIndex = 94
        Me.chkBB.TabStop = False
        Me.chkBB.Text = "B && B"
        Me.chkBB.UseVisualStyleBackColor = False
        Me.chkBB.Visible = False
        '
        'chk2
        '
        Me.chk2.BackColor = System.Drawing.SystemColors.Menu
        Me.chk2.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chk2.Location = New System.Drawing.Point(14, 122)
        Me.chk2.Name = "chk2"
        Me.chk2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk2.Size = New System.Drawing.Size(127, 18)
        Me.chk2.TabIndex = 93
        Me.chk2.TabStop = False
        Me.chk2.Text = "Copy 2"
        Me.chk2.UseVisualStyleBackColor = False
        '
        'chk1
        '
        Me.chk1.BackColor = System.Drawing.SystemColors.Menu
        Me.chk1.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chk1.Location = New System.Drawing.Point(14, 102)
        Me.chk1.Name = "chk1"
        Me.chk1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk1.Size = New System.Drawing.Size(127, 18)
        Me.chk1.TabIndex = 92
        Me.chk1.TabStop = False
        Me.chk1.Text = "Copy 1"
        Me.chk1.UseVisualStyleBackColor = False
        '
        'chkD
        '
        Me.chkD.BackColor = System.Drawing.SystemColors.Menu
        Me.chkD.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkD.Location = New System.Drawing.Point(14, 81)
        Me.chkD.Name = "chkD"
        Me.chkD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkD.Size = New System.Drawing.Size(64, 18)
        Me.chkD.TabIndex = 91
        Me.chkD.TabStop = False
        Me.chkD.Text = "Copy D"
        Me.chkD.UseVisualStyleBackColor = False
        '
        'chkC
        '
        Me.chkC.AutoSize = True
        Me.chkC.BackColor = System.Drawing.SystemColors.Menu
        Me.chkC.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkC.Location = New System.Drawing.Point(14, 60)
        Me.chkC.Name = "chkC"
        Me.chkC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkC.Size = New System.Drawing.Size(65, 18)
        Me.chkC.TabIndex = 90
        Me.chkC.TabStop = False
        Me.chkC.Text = "Copy C"
        Me.chkC.UseVisualStyleBackColor = False
        '
        'chkB
        '
        Me.chkB.AutoSize = True
        Me.chkB.BackColor = System.Drawing.SystemColors.Menu
        Me.chkB.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkB.Location = New System.Drawing.Point(14, 40)
        Me.chkB.Name = "chkB"
        Me.chkB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkB.Size = New System.Drawing.Size(64, 18)
        Me.chkB.TabIndex = 89
        Me.chkB.TabStop = False
        Me.chkB.Text = "Copy B"
        Me.chkB.UseVisualStyleBackColor = False
        '
        'chkA
        '
        Me.chkA.AutoSize = True
        Me.chkA.BackColor = System.Drawing.SystemColors.Menu
        Me.chkA.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkA.ForeColor = System.Drawing.Color.Red
        Me.chkA.Location = New System.Drawing.Point(14, 19)
        Me.chkA.Name = "chkA"
        Me.chkA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkA.Size = New System.Drawing.Size(65, 18)
        Me.chkA.TabIndex = 88
        Me.chkA.TabStop = False
        Me.chkA.Text = "Copy A"
        Me.chkA.UseVisualStyleBackColor = False
        '
        'optB
        '
        Me.optB.AutoSize = True
        Me.optB.BackColor = System.Drawing.SystemColors.Menu
        Me.optB.Cursor = System.Windows.Forms.Cursors.Default
        Me.optB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optB.Location = New System.Drawing.Point(14, 40)
        Me.optB.Name = "optB"
        Me.optB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optB.Size = New System.Drawing.Size(63, 18)
        Me.optB.TabIndex = 138
        Me.optB.TabStop = True
        Me.optB.Text = "Copy B"
        Me.optB.UseVisualStyleBackColor = False
        '
        'optC
        '
        Me.optC.AutoSize = True
        Me.optC.BackColor = System.Drawing.SystemColors.Menu
        Me.optC.Cursor = System.Windows.Forms.Cursors.Default
        Me.optC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optC.Location = New System.Drawing.Point(14, 60)
        Me.optC.Name = "optC"
        Me.optC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optC.Size = New System.Drawing.Size(64, 18)
        Me.optC.TabIndex = 139
        Me.optC.TabStop = True
        Me.optC.Text = "Copy C"
        Me.optC.UseVisualStyleBackColor = False
        '
        'fraOrientation
        '
        Me.fraOrientation.BackColor = System.Drawing.SystemColors.Menu
        Me.fraOrientation.Controls.Add(Me.optLandscape)
        Me.fraOrientation.Controls.Add(Me.optPortrait)
        Me.fraOrientation.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraOrientation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOrientation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOrientation.Location = New System.Drawing.Point(12, 80)
        Me.fraOrientation.Name = "fraOrientation"
        Me.fraOrientation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOrientation.Size = New System.Drawing.Size(155, 58)
        Me.fraOrientation.TabIndex = 136
        Me.fraOrientation.Visible = False
        '
        'optLandscape
        '
        Me.optLandscape.AutoSize = True
        Me.optLandscape.BackColor = System.Drawing.SystemColors.Menu
        Me.optLandscape.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLandscape.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLandscape.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLandscape.Location = New System.Drawing.Point(16, 30)
        Me.optLandscape.Name = "optLandscape"
        Me.optLandscape.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLandscape.Size = New System.Drawing.Size(115, 18)
        Me.optLandscape.TabIndex = 138
        Me.optLandscape.TabStop = True
        Me.optLandscape.Text = "Landscape Layout"
        Me.optLandscape.UseVisualStyleBackColor = False
        '
        'optPortrait
        '
        Me.optPortrait.AutoSize = True
        Me.optPortrait.BackColor = System.Drawing.SystemColors.Menu
        Me.optPortrait.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPortrait.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optPortrait.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optPortrait.Location = New System.Drawing.Point(16, 8)
        Me.optPortrait.Name = "optPortrait"
        Me.optPortrait.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPortrait.Size = New System.Drawing.Size(95, 18)
        Me.optPortrait.TabIndex = 137
        Me.optPortrait.TabStop = True
        Me.optPortrait.Text = "Portrait Layout"
        Me.optPortrait.UseVisualStyleBackColor = False
        '
        'optD
        '
        Me.optD.AutoSize = True
        Me.optD.BackColor = System.Drawing.SystemColors.Menu
        Me.optD.Cursor = System.Windows.Forms.Cursors.Default
        Me.optD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optD.Location = New System.Drawing.Point(14, 81)
        Me.optD.Name = "optD"
        Me.optD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optD.Size = New System.Drawing.Size(63, 18)
        Me.optD.TabIndex = 143
        Me.optD.TabStop = True
        Me.optD.Text = "Copy D"
        Me.optD.UseVisualStyleBackColor = False
        '
        'optB2
        '
        Me.optB2.BackColor = System.Drawing.SystemColors.Menu
        Me.optB2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optB2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optB2.Location = New System.Drawing.Point(34, 81)
        Me.optB2.Name = "optB2"
        Me.optB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optB2.Size = New System.Drawing.Size(160, 18)
        Me.optB2.TabIndex = 140
        Me.optB2.TabStop = True
        Me.optB2.Text = "B && 2  (w. Instructions)"
        Me.optB2.UseVisualStyleBackColor = False
        Me.optB2.Visible = False
        '
        'chkB2
        '
        Me.chkB2.AutoSize = True
        Me.chkB2.BackColor = System.Drawing.SystemColors.Menu
        Me.chkB2.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkB2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkB2.Location = New System.Drawing.Point(14, 81)
        Me.chkB2.Name = "chkB2"
        Me.chkB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkB2.Size = New System.Drawing.Size(150, 18)
        Me.chkB2.TabIndex = 95
        Me.chkB2.TabStop = False
        Me.chkB2.Text = "B && 2  (w. Instructions)"
        Me.chkB2.UseVisualStyleBackColor = False
        Me.chkB2.Visible = False
        '
        'optA
        '
        Me.optA.AutoSize = True
        Me.optA.BackColor = System.Drawing.SystemColors.Menu
        Me.optA.Cursor = System.Windows.Forms.Cursors.Default
        Me.optA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optA.ForeColor = System.Drawing.Color.Red
        Me.optA.Location = New System.Drawing.Point(14, 19)
        Me.optA.Name = "optA"
        Me.optA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optA.Size = New System.Drawing.Size(64, 18)
        Me.optA.TabIndex = 137
        Me.optA.Text = "Copy A"
        Me.optA.UseVisualStyleBackColor = False
        Me.optA.Visible = False
        '
        'cboState
        '
        Me.cboState.BackColor = System.Drawing.Color.White
        Me.cboState.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboState.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboState.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboState.Location = New System.Drawing.Point(66, 234)
        Me.cboState.Name = "cboState"
        Me.cboState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboState.Size = New System.Drawing.Size(55, 22)
        Me.cboState.TabIndex = 43
        Me.cboState.Text = "State"
        Me.cboState.Visible = False
        '
        'cboPayer
        '
        Me.cboPayer.BackColor = System.Drawing.Color.White
        Me.cboPayer.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPayer.DisplayMember = "LocationAndName"
        Me.cboPayer.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboPayer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPayer.Location = New System.Drawing.Point(7, 24)
        Me.cboPayer.MaxDropDownItems = 15
        Me.cboPayer.Name = "cboPayer"
        Me.cboPayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPayer.Size = New System.Drawing.Size(311, 23)
        Me.cboPayer.TabIndex = 9
        Me.cboPayer.ValueMember = "Id"
        '
        'cboState3C
        '
        Me.cboState3C.BackColor = System.Drawing.Color.White
        Me.cboState3C.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboState3C.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboState3C.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboState3C.Location = New System.Drawing.Point(55, 48)
        Me.cboState3C.Name = "cboState3C"
        Me.cboState3C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboState3C.Size = New System.Drawing.Size(64, 22)
        Me.cboState3C.TabIndex = 38
        '
        'cboYear
        '
        Me.cboYear.BackColor = System.Drawing.Color.White
        Me.cboYear.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboYear.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboYear.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboYear.Location = New System.Drawing.Point(55, 19)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboYear.Size = New System.Drawing.Size(64, 22)
        Me.cboYear.TabIndex = 34
        '
        'cboYearW2C
        '
        Me.cboYearW2C.BackColor = System.Drawing.Color.White
        Me.cboYearW2C.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboYearW2C.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboYearW2C.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboYearW2C.Location = New System.Drawing.Point(64, 16)
        Me.cboYearW2C.Name = "cboYearW2C"
        Me.cboYearW2C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboYearW2C.Size = New System.Drawing.Size(55, 22)
        Me.cboYearW2C.TabIndex = 55
        Me.cboYearW2C.TabStop = False
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Location = New System.Drawing.Point(580, 596)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.Size = New System.Drawing.Size(77, 26)
        Me.cmdExit.TabIndex = 145
        Me.cmdExit.TabStop = False
        Me.cmdExit.Text = "Close"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Location = New System.Drawing.Point(496, 596)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(77, 26)
        Me.cmdPrint.TabIndex = 144
        Me.cmdPrint.TabStop = False
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = False
        '
        'cmdPreview
        '
        Me.cmdPreview.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPreview.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdPreview.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPreview.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPreview.Location = New System.Drawing.Point(570, 480)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPreview.Size = New System.Drawing.Size(77, 26)
        Me.cmdPreview.TabIndex = 143
        Me.cmdPreview.TabStop = False
        Me.cmdPreview.Text = "Old View"
        Me.cmdPreview.UseVisualStyleBackColor = False
        Me.cmdPreview.Visible = False
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdHelp.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHelp.Location = New System.Drawing.Point(328, 596)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(77, 26)
        Me.cmdHelp.TabIndex = 142
        Me.cmdHelp.TabStop = False
        Me.cmdHelp.Text = "Help"
        Me.cmdHelp.UseVisualStyleBackColor = False
        '
        'cmdDown
        '
        Me.cmdDown.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDown.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdDown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDown.Location = New System.Drawing.Point(244, 568)
        Me.cmdDown.Name = "cmdDown"
        Me.cmdDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDown.Size = New System.Drawing.Size(74, 25)
        Me.cmdDown.TabIndex = 141
        Me.cmdDown.TabStop = False
        Me.cmdDown.Text = "Down"
        Me.cmdDown.UseVisualStyleBackColor = False
        '
        'cmdUp
        '
        Me.cmdUp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdUp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdUp.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdUp.Location = New System.Drawing.Point(168, 568)
        Me.cmdUp.Name = "cmdUp"
        Me.cmdUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdUp.Size = New System.Drawing.Size(74, 25)
        Me.cmdUp.TabIndex = 140
        Me.cmdUp.TabStop = False
        Me.cmdUp.Text = "Up"
        Me.cmdUp.UseVisualStyleBackColor = False
        '
        'cmdSelectAll
        '
        Me.cmdSelectAll.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdSelectAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSelectAll.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdSelectAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSelectAll.Location = New System.Drawing.Point(168, 540)
        Me.cmdSelectAll.Name = "cmdSelectAll"
        Me.cmdSelectAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSelectAll.Size = New System.Drawing.Size(150, 26)
        Me.cmdSelectAll.TabIndex = 7
        Me.cmdSelectAll.TabStop = False
        Me.cmdSelectAll.Text = "Select All Recipients"
        Me.cmdSelectAll.UseVisualStyleBackColor = False
        '
        'cmdTestPrint
        '
        Me.cmdTestPrint.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdTestPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdTestPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTestPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTestPrint.Location = New System.Drawing.Point(480, 10)
        Me.cmdTestPrint.Name = "cmdTestPrint"
        Me.cmdTestPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTestPrint.Size = New System.Drawing.Size(177, 25)
        Me.cmdTestPrint.TabIndex = 139
        Me.cmdTestPrint.TabStop = False
        Me.cmdTestPrint.Text = "How-to Test Print  Alignment"
        Me.cmdTestPrint.UseVisualStyleBackColor = False
        '
        'txtSearch
        '
        Me.txtSearch.AcceptsReturn = True
        Me.txtSearch.BackColor = System.Drawing.SystemColors.Window
        Me.txtSearch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSearch.Location = New System.Drawing.Point(8, 63)
        Me.txtSearch.MaxLength = 40
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSearch.Size = New System.Drawing.Size(180, 21)
        Me.txtSearch.TabIndex = 126
        Me.txtSearch.TabStop = False
        Me.txtSearch.Text = "Search for Recipient"
        '
        'optTop
        '
        Me.optTop.BackColor = System.Drawing.SystemColors.Menu
        Me.optTop.Checked = True
        Me.optTop.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTop.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optTop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTop.Location = New System.Drawing.Point(207, 56)
        Me.optTop.Name = "optTop"
        Me.optTop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTop.Size = New System.Drawing.Size(110, 17)
        Me.optTop.TabIndex = 125
        Me.optTop.TabStop = True
        Me.optTop.Text = "Top Window"
        Me.optTop.UseVisualStyleBackColor = False
        '
        'optBottom
        '
        Me.optBottom.BackColor = System.Drawing.SystemColors.Menu
        Me.optBottom.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBottom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBottom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBottom.Location = New System.Drawing.Point(207, 76)
        Me.optBottom.Name = "optBottom"
        Me.optBottom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBottom.Size = New System.Drawing.Size(110, 17)
        Me.optBottom.TabIndex = 124
        Me.optBottom.Text = "Bottom Window"
        Me.optBottom.UseVisualStyleBackColor = False
        '
        'fra1099
        '
        Me.fra1099.BackColor = System.Drawing.SystemColors.Menu
        Me.fra1099.Controls.Add(Me.cbNEC)
        Me.fra1099.Controls.Add(Me.lbNEC)
        Me.fra1099.Controls.Add(Me.opt1096)
        Me.fra1099.Controls.Add(Me.chkCorrected)
        Me.fra1099.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra1099.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fra1099.Location = New System.Drawing.Point(327, 45)
        Me.fra1099.Name = "fra1099"
        Me.fra1099.Padding = New System.Windows.Forms.Padding(0)
        Me.fra1099.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra1099.Size = New System.Drawing.Size(187, 70)
        Me.fra1099.TabIndex = 118
        Me.fra1099.TabStop = False
        '
        'cbNEC
        '
        Me.cbNEC.BackColor = System.Drawing.SystemColors.Window
        Me.cbNEC.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbNEC.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.cbNEC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbNEC.Items.AddRange(New Object() {"", "NEC", "NON-NEC"})
        Me.cbNEC.Location = New System.Drawing.Point(105, 32)
        Me.cbNEC.Name = "cbNEC"
        Me.cbNEC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbNEC.Size = New System.Drawing.Size(73, 22)
        Me.cbNEC.TabIndex = 122
        Me.cbNEC.TabStop = False
        Me.cbNEC.Visible = False
        '
        'lbNEC
        '
        Me.lbNEC.AutoSize = True
        Me.lbNEC.BackColor = System.Drawing.SystemColors.Menu
        Me.lbNEC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbNEC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNEC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbNEC.Location = New System.Drawing.Point(105, 15)
        Me.lbNEC.Name = "lbNEC"
        Me.lbNEC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbNEC.Size = New System.Drawing.Size(68, 14)
        Me.lbNEC.TabIndex = 121
        Me.lbNEC.Text = "Box 7 (NEC)"
        Me.lbNEC.Visible = False
        '
        'opt1096
        '
        Me.opt1096.AutoSize = True
        Me.opt1096.BackColor = System.Drawing.SystemColors.Menu
        Me.opt1096.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt1096.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt1096.ForeColor = System.Drawing.Color.Red
        Me.opt1096.Location = New System.Drawing.Point(10, 18)
        Me.opt1096.Name = "opt1096"
        Me.opt1096.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt1096.Size = New System.Drawing.Size(54, 19)
        Me.opt1096.TabIndex = 120
        Me.opt1096.TabStop = False
        Me.opt1096.Text = "1096"
        Me.opt1096.UseVisualStyleBackColor = False
        '
        'chkCorrected
        '
        Me.chkCorrected.AutoSize = True
        Me.chkCorrected.BackColor = System.Drawing.SystemColors.Menu
        Me.chkCorrected.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCorrected.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCorrected.ForeColor = System.Drawing.Color.Red
        Me.chkCorrected.Location = New System.Drawing.Point(10, 43)
        Me.chkCorrected.Name = "chkCorrected"
        Me.chkCorrected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkCorrected.Size = New System.Drawing.Size(86, 19)
        Me.chkCorrected.TabIndex = 119
        Me.chkCorrected.Text = "Correction"
        Me.chkCorrected.UseVisualStyleBackColor = False
        '
        'cboTaxForm
        '
        Me.cboTaxForm.BackColor = System.Drawing.SystemColors.Window
        Me.cboTaxForm.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTaxForm.Font = New System.Drawing.Font("Arial", 8.75!)
        Me.cboTaxForm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTaxForm.Location = New System.Drawing.Point(327, 24)
        Me.cboTaxForm.MaxDropDownItems = 15
        Me.cboTaxForm.Name = "cboTaxForm"
        Me.cboTaxForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTaxForm.Size = New System.Drawing.Size(120, 23)
        Me.cboTaxForm.TabIndex = 117
        Me.cboTaxForm.Text = "Select Tax Form"
        '
        'chkEfile
        '
        Me.chkEfile.BackColor = System.Drawing.SystemColors.Menu
        Me.chkEfile.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkEfile.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEfile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkEfile.Location = New System.Drawing.Point(784, 152)
        Me.chkEfile.Name = "chkEfile"
        Me.chkEfile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkEfile.Size = New System.Drawing.Size(65, 17)
        Me.chkEfile.TabIndex = 113
        Me.chkEfile.TabStop = False
        Me.chkEfile.Text = "Efile?"
        Me.chkEfile.UseVisualStyleBackColor = False
        '
        'FraSSN
        '
        Me.FraSSN.BackColor = System.Drawing.SystemColors.Menu
        Me.FraSSN.Controls.Add(Me.optYes)
        Me.FraSSN.Controls.Add(Me.optNo)
        Me.FraSSN.Controls.Add(Me.lbTruncateSsn)
        Me.FraSSN.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FraSSN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FraSSN.Location = New System.Drawing.Point(327, 535)
        Me.FraSSN.Name = "FraSSN"
        Me.FraSSN.Padding = New System.Windows.Forms.Padding(0)
        Me.FraSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FraSSN.Size = New System.Drawing.Size(330, 56)
        Me.FraSSN.TabIndex = 107
        Me.FraSSN.TabStop = False
        Me.FraSSN.Text = "Recipient TIN Masking"
        Me.FraSSN.Visible = False
        '
        'optYes
        '
        Me.optYes.BackColor = System.Drawing.SystemColors.Menu
        Me.optYes.Cursor = System.Windows.Forms.Cursors.Default
        Me.optYes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optYes.ForeColor = System.Drawing.Color.Red
        Me.optYes.Location = New System.Drawing.Point(95, 35)
        Me.optYes.Name = "optYes"
        Me.optYes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optYes.Size = New System.Drawing.Size(47, 17)
        Me.optYes.TabIndex = 109
        Me.optYes.Text = "Yes"
        Me.optYes.UseVisualStyleBackColor = False
        '
        'optNo
        '
        Me.optNo.BackColor = System.Drawing.SystemColors.Menu
        Me.optNo.Checked = True
        Me.optNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.optNo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optNo.ForeColor = System.Drawing.Color.Red
        Me.optNo.Location = New System.Drawing.Point(167, 35)
        Me.optNo.Name = "optNo"
        Me.optNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optNo.Size = New System.Drawing.Size(47, 17)
        Me.optNo.TabIndex = 108
        Me.optNo.TabStop = True
        Me.optNo.Text = "No"
        Me.optNo.UseVisualStyleBackColor = False
        '
        'chkPrintInstructions
        '
        Me.chkPrintInstructions.AutoSize = True
        Me.chkPrintInstructions.BackColor = System.Drawing.SystemColors.Menu
        Me.chkPrintInstructions.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPrintInstructions.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrintInstructions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPrintInstructions.Location = New System.Drawing.Point(335, 471)
        Me.chkPrintInstructions.Name = "chkPrintInstructions"
        Me.chkPrintInstructions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPrintInstructions.Size = New System.Drawing.Size(177, 18)
        Me.chkPrintInstructions.TabIndex = 105
        Me.chkPrintInstructions.TabStop = False
        Me.chkPrintInstructions.Text = "Print Tax Copy Instructions "
        Me.chkPrintInstructions.UseVisualStyleBackColor = False
        Me.chkPrintInstructions.Visible = False
        '
        'fraPrinting
        '
        Me.fraPrinting.BackColor = System.Drawing.SystemColors.Menu
        Me.fraPrinting.Controls.Add(Me.Picture1)
        Me.fraPrinting.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPrinting.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fraPrinting.Location = New System.Drawing.Point(327, 234)
        Me.fraPrinting.Name = "fraPrinting"
        Me.fraPrinting.Padding = New System.Windows.Forms.Padding(0)
        Me.fraPrinting.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPrinting.Size = New System.Drawing.Size(187, 60)
        Me.fraPrinting.TabIndex = 96
        Me.fraPrinting.TabStop = False
        Me.fraPrinting.Text = "Printing"
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Menu
        Me.Picture1.Controls.Add(Me.optPreprinted)
        Me.Picture1.Controls.Add(Me.optLaser)
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture1.Location = New System.Drawing.Point(7, 14)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(175, 43)
        Me.Picture1.TabIndex = 102
        Me.Picture1.TabStop = True
        '
        'optPreprinted
        '
        Me.optPreprinted.AutoSize = True
        Me.optPreprinted.BackColor = System.Drawing.SystemColors.Menu
        Me.optPreprinted.Cursor = System.Windows.Forms.Cursors.Default
        Me.optPreprinted.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optPreprinted.ForeColor = System.Drawing.Color.Red
        Me.optPreprinted.Location = New System.Drawing.Point(6, 4)
        Me.optPreprinted.Name = "optPreprinted"
        Me.optPreprinted.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPreprinted.Size = New System.Drawing.Size(88, 18)
        Me.optPreprinted.TabIndex = 104
        Me.optPreprinted.Text = "Pre-printed"
        Me.optPreprinted.UseVisualStyleBackColor = False
        '
        'optLaser
        '
        Me.optLaser.AutoSize = True
        Me.optLaser.BackColor = System.Drawing.SystemColors.Menu
        Me.optLaser.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLaser.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optLaser.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLaser.Location = New System.Drawing.Point(6, 21)
        Me.optLaser.Name = "optLaser"
        Me.optLaser.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLaser.Size = New System.Drawing.Size(159, 18)
        Me.optLaser.TabIndex = 103
        Me.optLaser.TabStop = True
        Me.optLaser.Text = "Laser Generated (Blank)"
        Me.optLaser.UseVisualStyleBackColor = False
        '
        'fraFormat
        '
        Me.fraFormat.BackColor = System.Drawing.SystemColors.Menu
        Me.fraFormat.Controls.Add(Me.Picture3)
        Me.fraFormat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraFormat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fraFormat.Location = New System.Drawing.Point(327, 124)
        Me.fraFormat.Name = "fraFormat"
        Me.fraFormat.Padding = New System.Windows.Forms.Padding(0)
        Me.fraFormat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraFormat.Size = New System.Drawing.Size(187, 100)
        Me.fraFormat.TabIndex = 81
        Me.fraFormat.TabStop = False
        Me.fraFormat.Text = "Format"
        '
        'Picture3
        '
        Me.Picture3.BackColor = System.Drawing.SystemColors.Menu
        Me.Picture3.Controls.Add(Me.opt4Vert)
        Me.Picture3.Controls.Add(Me.opt4Horiz)
        Me.Picture3.Controls.Add(Me.opt3Up)
        Me.Picture3.Controls.Add(Me.opt2Up)
        Me.Picture3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Picture3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Picture3.Location = New System.Drawing.Point(7, 16)
        Me.Picture3.Name = "Picture3"
        Me.Picture3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture3.Size = New System.Drawing.Size(175, 78)
        Me.Picture3.TabIndex = 82
        Me.Picture3.TabStop = True
        '
        'opt4Vert
        '
        Me.opt4Vert.AutoSize = True
        Me.opt4Vert.BackColor = System.Drawing.SystemColors.Menu
        Me.opt4Vert.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt4Vert.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt4Vert.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt4Vert.Location = New System.Drawing.Point(6, 58)
        Me.opt4Vert.Name = "opt4Vert"
        Me.opt4Vert.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt4Vert.Size = New System.Drawing.Size(79, 18)
        Me.opt4Vert.TabIndex = 86
        Me.opt4Vert.Text = "4 UP (Box)"
        Me.opt4Vert.UseVisualStyleBackColor = False
        '
        'opt4Horiz
        '
        Me.opt4Horiz.AutoSize = True
        Me.opt4Horiz.BackColor = System.Drawing.SystemColors.Menu
        Me.opt4Horiz.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt4Horiz.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt4Horiz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt4Horiz.Location = New System.Drawing.Point(6, 40)
        Me.opt4Horiz.Name = "opt4Horiz"
        Me.opt4Horiz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt4Horiz.Size = New System.Drawing.Size(114, 18)
        Me.opt4Horiz.TabIndex = 85
        Me.opt4Horiz.Text = "4 UP (Horizontal)"
        Me.opt4Horiz.UseVisualStyleBackColor = False
        '
        'opt3Up
        '
        Me.opt3Up.AutoSize = True
        Me.opt3Up.BackColor = System.Drawing.SystemColors.Menu
        Me.opt3Up.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt3Up.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt3Up.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt3Up.Location = New System.Drawing.Point(6, 22)
        Me.opt3Up.Name = "opt3Up"
        Me.opt3Up.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt3Up.Size = New System.Drawing.Size(114, 18)
        Me.opt3Up.TabIndex = 84
        Me.opt3Up.Text = "3 UP (Horizontal)"
        Me.opt3Up.UseVisualStyleBackColor = False
        '
        'opt2Up
        '
        Me.opt2Up.AutoSize = True
        Me.opt2Up.BackColor = System.Drawing.SystemColors.Menu
        Me.opt2Up.Checked = True
        Me.opt2Up.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt2Up.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt2Up.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt2Up.Location = New System.Drawing.Point(6, 4)
        Me.opt2Up.Name = "opt2Up"
        Me.opt2Up.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt2Up.Size = New System.Drawing.Size(116, 18)
        Me.opt2Up.TabIndex = 83
        Me.opt2Up.TabStop = True
        Me.opt2Up.Text = "2 UP (Traditional)"
        Me.opt2Up.UseVisualStyleBackColor = False
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.Menu
        Me.Frame10.Controls.Add(Me.opt99A)
        Me.Frame10.Controls.Add(Me.opt99B)
        Me.Frame10.Controls.Add(Me.opt99DIV)
        Me.Frame10.Controls.Add(Me.opt99INT)
        Me.Frame10.Controls.Add(Me.opt99MISC)
        Me.Frame10.Controls.Add(Me.opt99PATR)
        Me.Frame10.Controls.Add(Me.opt99R)
        Me.Frame10.Controls.Add(Me.opt99S)
        Me.Frame10.Controls.Add(Me.opt99C)
        Me.Frame10.Controls.Add(Me.opt99LTC)
        Me.Frame10.Controls.Add(Me.opt99MSA)
        Me.Frame10.Controls.Add(Me.opt99OID)
        Me.Frame10.Controls.Add(Me.opt99G)
        Me.Frame10.Controls.Add(Me.opt99Q)
        Me.Frame10.Controls.Add(Me.opt99H)
        Me.Frame10.Controls.Add(Me.opt99CAP)
        Me.Frame10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(840, 168)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(123, 284)
        Me.Frame10.TabIndex = 64
        Me.Frame10.TabStop = False
        '
        'opt99A
        '
        Me.opt99A.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99A.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99A.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99A.Location = New System.Drawing.Point(16, 8)
        Me.opt99A.Name = "opt99A"
        Me.opt99A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99A.Size = New System.Drawing.Size(87, 14)
        Me.opt99A.TabIndex = 80
        Me.opt99A.Text = "1099 A"
        Me.opt99A.UseVisualStyleBackColor = False
        '
        'opt99B
        '
        Me.opt99B.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99B.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99B.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99B.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99B.Location = New System.Drawing.Point(16, 29)
        Me.opt99B.Name = "opt99B"
        Me.opt99B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99B.Size = New System.Drawing.Size(87, 14)
        Me.opt99B.TabIndex = 79
        Me.opt99B.Text = "1099 B"
        Me.opt99B.UseVisualStyleBackColor = False
        '
        'opt99DIV
        '
        Me.opt99DIV.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99DIV.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99DIV.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99DIV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99DIV.Location = New System.Drawing.Point(16, 78)
        Me.opt99DIV.Name = "opt99DIV"
        Me.opt99DIV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99DIV.Size = New System.Drawing.Size(87, 14)
        Me.opt99DIV.TabIndex = 78
        Me.opt99DIV.Text = "1099 DIV"
        Me.opt99DIV.UseVisualStyleBackColor = False
        '
        'opt99INT
        '
        Me.opt99INT.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99INT.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99INT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99INT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99INT.Location = New System.Drawing.Point(16, 128)
        Me.opt99INT.Name = "opt99INT"
        Me.opt99INT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99INT.Size = New System.Drawing.Size(87, 14)
        Me.opt99INT.TabIndex = 77
        Me.opt99INT.Text = "1099 INT"
        Me.opt99INT.UseVisualStyleBackColor = False
        '
        'opt99MISC
        '
        Me.opt99MISC.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99MISC.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99MISC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99MISC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99MISC.Location = New System.Drawing.Point(16, 161)
        Me.opt99MISC.Name = "opt99MISC"
        Me.opt99MISC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99MISC.Size = New System.Drawing.Size(87, 14)
        Me.opt99MISC.TabIndex = 76
        Me.opt99MISC.Text = "1099 MISC"
        Me.opt99MISC.UseVisualStyleBackColor = False
        '
        'opt99PATR
        '
        Me.opt99PATR.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99PATR.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99PATR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99PATR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99PATR.Location = New System.Drawing.Point(16, 194)
        Me.opt99PATR.Name = "opt99PATR"
        Me.opt99PATR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99PATR.Size = New System.Drawing.Size(87, 14)
        Me.opt99PATR.TabIndex = 75
        Me.opt99PATR.Text = "1099 PATR"
        Me.opt99PATR.UseVisualStyleBackColor = False
        '
        'opt99R
        '
        Me.opt99R.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99R.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99R.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99R.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99R.Location = New System.Drawing.Point(16, 227)
        Me.opt99R.Name = "opt99R"
        Me.opt99R.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99R.Size = New System.Drawing.Size(87, 14)
        Me.opt99R.TabIndex = 74
        Me.opt99R.Text = "1099 R"
        Me.opt99R.UseVisualStyleBackColor = False
        '
        'opt99S
        '
        Me.opt99S.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99S.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99S.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99S.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99S.Location = New System.Drawing.Point(16, 243)
        Me.opt99S.Name = "opt99S"
        Me.opt99S.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99S.Size = New System.Drawing.Size(87, 14)
        Me.opt99S.TabIndex = 73
        Me.opt99S.Text = "1099 S"
        Me.opt99S.UseVisualStyleBackColor = False
        '
        'opt99C
        '
        Me.opt99C.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99C.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99C.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99C.Location = New System.Drawing.Point(16, 45)
        Me.opt99C.Name = "opt99C"
        Me.opt99C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99C.Size = New System.Drawing.Size(87, 14)
        Me.opt99C.TabIndex = 72
        Me.opt99C.Text = "1099 C"
        Me.opt99C.UseVisualStyleBackColor = False
        '
        'opt99LTC
        '
        Me.opt99LTC.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99LTC.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99LTC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99LTC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99LTC.Location = New System.Drawing.Point(16, 144)
        Me.opt99LTC.Name = "opt99LTC"
        Me.opt99LTC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99LTC.Size = New System.Drawing.Size(87, 14)
        Me.opt99LTC.TabIndex = 71
        Me.opt99LTC.Text = "1099 LTC"
        Me.opt99LTC.UseVisualStyleBackColor = False
        '
        'opt99MSA
        '
        Me.opt99MSA.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99MSA.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99MSA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99MSA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99MSA.Location = New System.Drawing.Point(16, 259)
        Me.opt99MSA.Name = "opt99MSA"
        Me.opt99MSA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99MSA.Size = New System.Drawing.Size(87, 14)
        Me.opt99MSA.TabIndex = 70
        Me.opt99MSA.Text = "1099 SA"
        Me.opt99MSA.UseVisualStyleBackColor = False
        '
        'opt99OID
        '
        Me.opt99OID.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99OID.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99OID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99OID.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99OID.Location = New System.Drawing.Point(16, 177)
        Me.opt99OID.Name = "opt99OID"
        Me.opt99OID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99OID.Size = New System.Drawing.Size(87, 14)
        Me.opt99OID.TabIndex = 69
        Me.opt99OID.Text = "1099 OID"
        Me.opt99OID.UseVisualStyleBackColor = False
        '
        'opt99G
        '
        Me.opt99G.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99G.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99G.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99G.Location = New System.Drawing.Point(16, 95)
        Me.opt99G.Name = "opt99G"
        Me.opt99G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99G.Size = New System.Drawing.Size(87, 14)
        Me.opt99G.TabIndex = 68
        Me.opt99G.Text = "1099 G"
        Me.opt99G.UseVisualStyleBackColor = False
        '
        'opt99Q
        '
        Me.opt99Q.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99Q.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99Q.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99Q.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99Q.Location = New System.Drawing.Point(16, 210)
        Me.opt99Q.Name = "opt99Q"
        Me.opt99Q.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99Q.Size = New System.Drawing.Size(87, 14)
        Me.opt99Q.TabIndex = 67
        Me.opt99Q.Text = "1099 Q"
        Me.opt99Q.UseVisualStyleBackColor = False
        '
        'opt99H
        '
        Me.opt99H.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99H.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99H.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99H.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99H.Location = New System.Drawing.Point(16, 111)
        Me.opt99H.Name = "opt99H"
        Me.opt99H.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99H.Size = New System.Drawing.Size(87, 14)
        Me.opt99H.TabIndex = 66
        Me.opt99H.Text = "1099 H"
        Me.opt99H.UseVisualStyleBackColor = False
        '
        'opt99CAP
        '
        Me.opt99CAP.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt99CAP.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt99CAP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt99CAP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt99CAP.Location = New System.Drawing.Point(16, 62)
        Me.opt99CAP.Name = "opt99CAP"
        Me.opt99CAP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt99CAP.Size = New System.Drawing.Size(87, 14)
        Me.opt99CAP.TabIndex = 65
        Me.opt99CAP.TabStop = True
        Me.opt99CAP.Text = "1099 CAP"
        Me.opt99CAP.UseVisualStyleBackColor = False
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.SystemColors.Menu
        Me.Frame7.Controls.Add(Me.optW2)
        Me.Frame7.Controls.Add(Me.optW2C)
        Me.Frame7.Controls.Add(Me.optW3)
        Me.Frame7.Controls.Add(Me.optW3C)
        Me.Frame7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame7.Location = New System.Drawing.Point(715, 168)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(123, 100)
        Me.Frame7.TabIndex = 59
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "Tax Forms"
        '
        'optW2
        '
        Me.optW2.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.optW2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW2.Location = New System.Drawing.Point(16, 24)
        Me.optW2.Name = "optW2"
        Me.optW2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW2.Size = New System.Drawing.Size(50, 14)
        Me.optW2.TabIndex = 63
        Me.optW2.Text = "W2"
        Me.optW2.UseVisualStyleBackColor = False
        '
        'optW2C
        '
        Me.optW2C.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.optW2C.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW2C.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW2C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW2C.Location = New System.Drawing.Point(16, 42)
        Me.optW2C.Name = "optW2C"
        Me.optW2C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW2C.Size = New System.Drawing.Size(50, 14)
        Me.optW2C.TabIndex = 62
        Me.optW2C.Text = "W2C"
        Me.optW2C.UseVisualStyleBackColor = False
        '
        'optW3
        '
        Me.optW3.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.optW3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW3.ForeColor = System.Drawing.Color.Red
        Me.optW3.Location = New System.Drawing.Point(16, 60)
        Me.optW3.Name = "optW3"
        Me.optW3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW3.Size = New System.Drawing.Size(50, 14)
        Me.optW3.TabIndex = 61
        Me.optW3.Text = "W3"
        Me.optW3.UseVisualStyleBackColor = False
        '
        'optW3C
        '
        Me.optW3C.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.optW3C.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW3C.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW3C.ForeColor = System.Drawing.Color.Red
        Me.optW3C.Location = New System.Drawing.Point(16, 78)
        Me.optW3C.Name = "optW3C"
        Me.optW3C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW3C.Size = New System.Drawing.Size(50, 14)
        Me.optW3C.TabIndex = 60
        Me.optW3C.Text = "W3C"
        Me.optW3C.UseVisualStyleBackColor = False
        '
        'txtSort
        '
        Me.txtSort.AcceptsReturn = True
        Me.txtSort.BackColor = System.Drawing.SystemColors.Window
        Me.txtSort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSort.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSort.Location = New System.Drawing.Point(768, 80)
        Me.txtSort.MaxLength = 0
        Me.txtSort.Name = "txtSort"
        Me.txtSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSort.Size = New System.Drawing.Size(89, 20)
        Me.txtSort.TabIndex = 53
        Me.txtSort.TabStop = False
        '
        'fra96Info
        '
        Me.fra96Info.BackColor = System.Drawing.SystemColors.Menu
        Me.fra96Info.Controls.Add(Me.cboMethod)
        Me.fra96Info.Controls.Add(Me.txtCount)
        Me.fra96Info.Controls.Add(Me.txtAmt)
        Me.fra96Info.Controls.Add(Me.txtFedTax)
        Me.fra96Info.Controls.Add(Me.txtPrinted)
        Me.fra96Info.Controls.Add(Me.cboState)
        Me.fra96Info.Controls.Add(Me.lblMethod)
        Me.fra96Info.Controls.Add(Me.lblFormsFiled)
        Me.fra96Info.Controls.Add(Me.lblTotalAmount)
        Me.fra96Info.Controls.Add(Me.lblFedTax)
        Me.fra96Info.Controls.Add(Me.lblFormsPrinted)
        Me.fra96Info.Controls.Add(Me.lblState)
        Me.fra96Info.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fra96Info.ForeColor = System.Drawing.Color.Red
        Me.fra96Info.Location = New System.Drawing.Point(515, 234)
        Me.fra96Info.Name = "fra96Info"
        Me.fra96Info.Padding = New System.Windows.Forms.Padding(0)
        Me.fra96Info.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra96Info.Size = New System.Drawing.Size(142, 232)
        Me.fra96Info.TabIndex = 42
        Me.fra96Info.TabStop = False
        Me.fra96Info.Text = "1096 Information"
        Me.fra96Info.Visible = False
        '
        'cboMethod
        '
        Me.cboMethod.BackColor = System.Drawing.SystemColors.Window
        Me.cboMethod.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboMethod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboMethod.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboMethod.Location = New System.Drawing.Point(16, 30)
        Me.cboMethod.Name = "cboMethod"
        Me.cboMethod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboMethod.Size = New System.Drawing.Size(114, 22)
        Me.cboMethod.TabIndex = 111
        '
        'txtCount
        '
        Me.txtCount.AcceptsReturn = True
        Me.txtCount.BackColor = System.Drawing.Color.White
        Me.txtCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCount.Location = New System.Drawing.Point(16, 72)
        Me.txtCount.MaxLength = 0
        Me.txtCount.Name = "txtCount"
        Me.txtCount.ReadOnly = True
        Me.txtCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCount.Size = New System.Drawing.Size(114, 21)
        Me.txtCount.TabIndex = 47
        Me.txtCount.TabStop = False
        Me.txtCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAmt
        '
        Me.txtAmt.AcceptsReturn = True
        Me.txtAmt.BackColor = System.Drawing.Color.White
        Me.txtAmt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmt.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmt.Location = New System.Drawing.Point(16, 114)
        Me.txtAmt.MaxLength = 0
        Me.txtAmt.Name = "txtAmt"
        Me.txtAmt.ReadOnly = True
        Me.txtAmt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmt.Size = New System.Drawing.Size(114, 21)
        Me.txtAmt.TabIndex = 46
        Me.txtAmt.TabStop = False
        Me.txtAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFedTax
        '
        Me.txtFedTax.AcceptsReturn = True
        Me.txtFedTax.BackColor = System.Drawing.Color.White
        Me.txtFedTax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFedTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFedTax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFedTax.Location = New System.Drawing.Point(16, 158)
        Me.txtFedTax.MaxLength = 0
        Me.txtFedTax.Name = "txtFedTax"
        Me.txtFedTax.ReadOnly = True
        Me.txtFedTax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFedTax.Size = New System.Drawing.Size(114, 21)
        Me.txtFedTax.TabIndex = 45
        Me.txtFedTax.TabStop = False
        Me.txtFedTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPrinted
        '
        Me.txtPrinted.AcceptsReturn = True
        Me.txtPrinted.BackColor = System.Drawing.Color.White
        Me.txtPrinted.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrinted.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrinted.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrinted.Location = New System.Drawing.Point(16, 202)
        Me.txtPrinted.MaxLength = 0
        Me.txtPrinted.Name = "txtPrinted"
        Me.txtPrinted.ReadOnly = True
        Me.txtPrinted.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrinted.Size = New System.Drawing.Size(114, 21)
        Me.txtPrinted.TabIndex = 44
        Me.txtPrinted.TabStop = False
        Me.txtPrinted.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMethod
        '
        Me.lblMethod.AutoSize = True
        Me.lblMethod.BackColor = System.Drawing.SystemColors.Menu
        Me.lblMethod.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMethod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMethod.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblMethod.Location = New System.Drawing.Point(16, 16)
        Me.lblMethod.Name = "lblMethod"
        Me.lblMethod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMethod.Size = New System.Drawing.Size(81, 14)
        Me.lblMethod.TabIndex = 112
        Me.lblMethod.Text = "Filing Method"
        '
        'lblFormsFiled
        '
        Me.lblFormsFiled.AutoSize = True
        Me.lblFormsFiled.BackColor = System.Drawing.SystemColors.Menu
        Me.lblFormsFiled.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFormsFiled.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormsFiled.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFormsFiled.Location = New System.Drawing.Point(16, 58)
        Me.lblFormsFiled.Name = "lblFormsFiled"
        Me.lblFormsFiled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormsFiled.Size = New System.Drawing.Size(101, 14)
        Me.lblFormsFiled.TabIndex = 52
        Me.lblFormsFiled.Text = "Total Forms Filed"
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.AutoSize = True
        Me.lblTotalAmount.BackColor = System.Drawing.SystemColors.Menu
        Me.lblTotalAmount.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTotalAmount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTotalAmount.Location = New System.Drawing.Point(16, 100)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalAmount.Size = New System.Drawing.Size(80, 14)
        Me.lblTotalAmount.TabIndex = 51
        Me.lblTotalAmount.Text = "Total Amount"
        '
        'lblFedTax
        '
        Me.lblFedTax.AutoSize = True
        Me.lblFedTax.BackColor = System.Drawing.SystemColors.Menu
        Me.lblFedTax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFedTax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFedTax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFedTax.Location = New System.Drawing.Point(16, 144)
        Me.lblFedTax.Name = "lblFedTax"
        Me.lblFedTax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFedTax.Size = New System.Drawing.Size(98, 14)
        Me.lblFedTax.TabIndex = 50
        Me.lblFedTax.Text = "Total Federal Tax"
        '
        'lblFormsPrinted
        '
        Me.lblFormsPrinted.AutoSize = True
        Me.lblFormsPrinted.BackColor = System.Drawing.SystemColors.Menu
        Me.lblFormsPrinted.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFormsPrinted.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormsPrinted.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFormsPrinted.Location = New System.Drawing.Point(16, 188)
        Me.lblFormsPrinted.Name = "lblFormsPrinted"
        Me.lblFormsPrinted.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormsPrinted.Size = New System.Drawing.Size(115, 14)
        Me.lblFormsPrinted.TabIndex = 49
        Me.lblFormsPrinted.Text = "Total Forms Printed"
        '
        'lblState
        '
        Me.lblState.BackColor = System.Drawing.SystemColors.Menu
        Me.lblState.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblState.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblState.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblState.Location = New System.Drawing.Point(22, 238)
        Me.lblState.Name = "lblState"
        Me.lblState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblState.Size = New System.Drawing.Size(60, 14)
        Me.lblState.TabIndex = 48
        Me.lblState.Text = "State:"
        '
        'lstTemp
        '
        Me.lstTemp.BackColor = System.Drawing.SystemColors.Window
        Me.lstTemp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstTemp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTemp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstTemp.ItemHeight = 14
        Me.lstTemp.Location = New System.Drawing.Point(768, 8)
        Me.lstTemp.Name = "lstTemp"
        Me.lstTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstTemp.Size = New System.Drawing.Size(80, 60)
        Me.lstTemp.TabIndex = 41
        Me.lstTemp.TabStop = False
        '
        'txtTrans
        '
        Me.txtTrans.AcceptsReturn = True
        Me.txtTrans.BackColor = System.Drawing.SystemColors.Window
        Me.txtTrans.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTrans.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTrans.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTrans.Location = New System.Drawing.Point(768, 128)
        Me.txtTrans.MaxLength = 0
        Me.txtTrans.Name = "txtTrans"
        Me.txtTrans.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTrans.Size = New System.Drawing.Size(89, 20)
        Me.txtTrans.TabIndex = 40
        Me.txtTrans.TabStop = False
        '
        'fraPayees
        '
        Me.fraPayees.BackColor = System.Drawing.SystemColors.Menu
        Me.fraPayees.Controls.Add(Me.fraThreshold)
        Me.fraPayees.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPayees.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPayees.Location = New System.Drawing.Point(880, 488)
        Me.fraPayees.Name = "fraPayees"
        Me.fraPayees.Padding = New System.Windows.Forms.Padding(0)
        Me.fraPayees.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraPayees.Size = New System.Drawing.Size(142, 84)
        Me.fraPayees.TabIndex = 35
        Me.fraPayees.TabStop = False
        '
        'fraThreshold
        '
        Me.fraThreshold.BackColor = System.Drawing.SystemColors.Menu
        Me.fraThreshold.Controls.Add(Me.txtThreshold)
        Me.fraThreshold.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraThreshold.ForeColor = System.Drawing.Color.Blue
        Me.fraThreshold.Location = New System.Drawing.Point(8, 12)
        Me.fraThreshold.Name = "fraThreshold"
        Me.fraThreshold.Padding = New System.Windows.Forms.Padding(0)
        Me.fraThreshold.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraThreshold.Size = New System.Drawing.Size(121, 64)
        Me.fraThreshold.TabIndex = 36
        Me.fraThreshold.TabStop = False
        Me.fraThreshold.Text = "Selected"
        '
        'txtThreshold
        '
        Me.txtThreshold.AcceptsReturn = True
        Me.txtThreshold.BackColor = System.Drawing.Color.White
        Me.txtThreshold.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtThreshold.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtThreshold.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtThreshold.Location = New System.Drawing.Point(16, 35)
        Me.txtThreshold.MaxLength = 0
        Me.txtThreshold.Name = "txtThreshold"
        Me.txtThreshold.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtThreshold.Size = New System.Drawing.Size(89, 21)
        Me.txtThreshold.TabIndex = 37
        Me.txtThreshold.TabStop = False
        Me.txtThreshold.Text = "0"
        Me.txtThreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTwipUpDown2
        '
        Me.txtTwipUpDown2.AcceptsReturn = True
        Me.txtTwipUpDown2.BackColor = System.Drawing.SystemColors.Window
        Me.txtTwipUpDown2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTwipUpDown2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTwipUpDown2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTwipUpDown2.Location = New System.Drawing.Point(912, 80)
        Me.txtTwipUpDown2.MaxLength = 0
        Me.txtTwipUpDown2.Name = "txtTwipUpDown2"
        Me.txtTwipUpDown2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTwipUpDown2.Size = New System.Drawing.Size(41, 20)
        Me.txtTwipUpDown2.TabIndex = 31
        Me.txtTwipUpDown2.TabStop = False
        '
        'txtTwip2ndForm
        '
        Me.txtTwip2ndForm.AcceptsReturn = True
        Me.txtTwip2ndForm.BackColor = System.Drawing.SystemColors.Window
        Me.txtTwip2ndForm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTwip2ndForm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTwip2ndForm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTwip2ndForm.Location = New System.Drawing.Point(912, 104)
        Me.txtTwip2ndForm.MaxLength = 0
        Me.txtTwip2ndForm.Name = "txtTwip2ndForm"
        Me.txtTwip2ndForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTwip2ndForm.Size = New System.Drawing.Size(41, 20)
        Me.txtTwip2ndForm.TabIndex = 30
        Me.txtTwip2ndForm.TabStop = False
        '
        'txtTwipLeftRight
        '
        Me.txtTwipLeftRight.AcceptsReturn = True
        Me.txtTwipLeftRight.BackColor = System.Drawing.SystemColors.Window
        Me.txtTwipLeftRight.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTwipLeftRight.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTwipLeftRight.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTwipLeftRight.Location = New System.Drawing.Point(867, 104)
        Me.txtTwipLeftRight.MaxLength = 0
        Me.txtTwipLeftRight.Name = "txtTwipLeftRight"
        Me.txtTwipLeftRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTwipLeftRight.Size = New System.Drawing.Size(41, 20)
        Me.txtTwipLeftRight.TabIndex = 29
        Me.txtTwipLeftRight.TabStop = False
        '
        'txtTwipUpDown1
        '
        Me.txtTwipUpDown1.AcceptsReturn = True
        Me.txtTwipUpDown1.BackColor = System.Drawing.SystemColors.Window
        Me.txtTwipUpDown1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTwipUpDown1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTwipUpDown1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTwipUpDown1.Location = New System.Drawing.Point(867, 80)
        Me.txtTwipUpDown1.MaxLength = 0
        Me.txtTwipUpDown1.Name = "txtTwipUpDown1"
        Me.txtTwipUpDown1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTwipUpDown1.Size = New System.Drawing.Size(41, 20)
        Me.txtTwipUpDown1.TabIndex = 28
        Me.txtTwipUpDown1.TabStop = False
        '
        'txtCompList
        '
        Me.txtCompList.AcceptsReturn = True
        Me.txtCompList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCompList.BackColor = System.Drawing.Color.White
        Me.txtCompList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCompList.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCompList.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCompList.Location = New System.Drawing.Point(9, 27)
        Me.txtCompList.MaxLength = 0
        Me.txtCompList.Name = "txtCompList"
        Me.txtCompList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCompList.Size = New System.Drawing.Size(291, 15)
        Me.txtCompList.TabIndex = 2
        Me.txtCompList.Text = "Select Payer"
        Me.txtCompList.WordWrap = False
        '
        'txtCompID
        '
        Me.txtCompID.AcceptsReturn = True
        Me.txtCompID.BackColor = System.Drawing.SystemColors.Window
        Me.txtCompID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCompID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCompID.Location = New System.Drawing.Point(856, 8)
        Me.txtCompID.MaxLength = 0
        Me.txtCompID.Name = "txtCompID"
        Me.txtCompID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCompID.Size = New System.Drawing.Size(33, 20)
        Me.txtCompID.TabIndex = 25
        Me.txtCompID.TabStop = False
        '
        'lstPrinted
        '
        Me.lstPrinted.BackColor = System.Drawing.Color.White
        Me.lstPrinted.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstPrinted.DisplayMember = "TaxIdAndEntityName"
        Me.lstPrinted.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lstPrinted.ForeColor = System.Drawing.Color.Blue
        Me.lstPrinted.ItemHeight = 15
        Me.lstPrinted.Location = New System.Drawing.Point(7, 350)
        Me.lstPrinted.Name = "lstPrinted"
        Me.lstPrinted.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstPrinted.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstPrinted.Size = New System.Drawing.Size(311, 184)
        Me.lstPrinted.TabIndex = 5
        Me.lstPrinted.TabStop = False
        Me.lstPrinted.ValueMember = "Id"
        '
        'fraAlign
        '
        Me.fraAlign.BackColor = System.Drawing.SystemColors.Menu
        Me.fraAlign.Controls.Add(Me.cmdAlign)
        Me.fraAlign.Controls.Add(Me.cboForm2Alignment)
        Me.fraAlign.Controls.Add(Me.cboLeftRight)
        Me.fraAlign.Controls.Add(Me.cboLineUpDown)
        Me.fraAlign.Controls.Add(Me.lbl2ndForm)
        Me.fraAlign.Controls.Add(Me.Label9)
        Me.fraAlign.Controls.Add(Me.Label4)
        Me.fraAlign.Controls.Add(Me.lblLine)
        Me.fraAlign.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraAlign.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.fraAlign.Location = New System.Drawing.Point(515, 44)
        Me.fraAlign.Name = "fraAlign"
        Me.fraAlign.Padding = New System.Windows.Forms.Padding(0)
        Me.fraAlign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraAlign.Size = New System.Drawing.Size(142, 180)
        Me.fraAlign.TabIndex = 15
        Me.fraAlign.TabStop = False
        Me.fraAlign.Text = "Form Alignment"
        '
        'cmdAlign
        '
        Me.cmdAlign.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAlign.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdAlign.Location = New System.Drawing.Point(10, 140)
        Me.cmdAlign.Name = "cmdAlign"
        Me.cmdAlign.Size = New System.Drawing.Size(120, 24)
        Me.cmdAlign.TabIndex = 118
        Me.cmdAlign.TabStop = False
        Me.cmdAlign.Text = "Save  Alignment"
        Me.cmdAlign.UseVisualStyleBackColor = False
        '
        'cboForm2Alignment
        '
        Me.cboForm2Alignment.BackColor = System.Drawing.SystemColors.Window
        Me.cboForm2Alignment.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboForm2Alignment.Enabled = False
        Me.cboForm2Alignment.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.cboForm2Alignment.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboForm2Alignment.Location = New System.Drawing.Point(7, 155)
        Me.cboForm2Alignment.MaxDropDownItems = 15
        Me.cboForm2Alignment.Name = "cboForm2Alignment"
        Me.cboForm2Alignment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboForm2Alignment.Size = New System.Drawing.Size(127, 22)
        Me.cboForm2Alignment.TabIndex = 116
        Me.cboForm2Alignment.TabStop = False
        Me.cboForm2Alignment.Text = "UpDown"
        Me.cboForm2Alignment.Visible = False
        '
        'cboLeftRight
        '
        Me.cboLeftRight.BackColor = System.Drawing.SystemColors.Window
        Me.cboLeftRight.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLeftRight.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.cboLeftRight.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboLeftRight.Location = New System.Drawing.Point(7, 100)
        Me.cboLeftRight.MaxDropDownItems = 15
        Me.cboLeftRight.Name = "cboLeftRight"
        Me.cboLeftRight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboLeftRight.Size = New System.Drawing.Size(127, 22)
        Me.cboLeftRight.TabIndex = 115
        Me.cboLeftRight.TabStop = False
        Me.cboLeftRight.Text = "LeftRight"
        '
        'cboLineUpDown
        '
        Me.cboLineUpDown.BackColor = System.Drawing.SystemColors.Window
        Me.cboLineUpDown.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLineUpDown.Font = New System.Drawing.Font("Arial", 8.5!)
        Me.cboLineUpDown.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboLineUpDown.Location = New System.Drawing.Point(7, 45)
        Me.cboLineUpDown.MaxDropDownItems = 15
        Me.cboLineUpDown.Name = "cboLineUpDown"
        Me.cboLineUpDown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboLineUpDown.Size = New System.Drawing.Size(127, 22)
        Me.cboLineUpDown.TabIndex = 114
        Me.cboLineUpDown.TabStop = False
        Me.cboLineUpDown.Text = "UpDown"
        '
        'lbl2ndForm
        '
        Me.lbl2ndForm.BackColor = System.Drawing.SystemColors.Menu
        Me.lbl2ndForm.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl2ndForm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2ndForm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl2ndForm.Location = New System.Drawing.Point(15, 128)
        Me.lbl2ndForm.Name = "lbl2ndForm"
        Me.lbl2ndForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl2ndForm.Size = New System.Drawing.Size(113, 14)
        Me.lbl2ndForm.TabIndex = 26
        Me.lbl2ndForm.Text = "2nd Form Align"
        Me.lbl2ndForm.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Menu
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(18, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(91, 14)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Page Up / Down"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Menu
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(18, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(66, 14)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Left / Right"
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.SystemColors.Menu
        Me.lblLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLine.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLine.Location = New System.Drawing.Point(204, 164)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLine.Size = New System.Drawing.Size(60, 14)
        Me.lblLine.TabIndex = 27
        Me.lblLine.Text = "Line"
        Me.lblLine.Visible = False
        '
        'txtRecipId
        '
        Me.txtRecipId.AcceptsReturn = True
        Me.txtRecipId.BackColor = System.Drawing.SystemColors.Window
        Me.txtRecipId.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipId.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecipId.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipId.Location = New System.Drawing.Point(768, 103)
        Me.txtRecipId.MaxLength = 0
        Me.txtRecipId.Name = "txtRecipId"
        Me.txtRecipId.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipId.Size = New System.Drawing.Size(89, 20)
        Me.txtRecipId.TabIndex = 14
        Me.txtRecipId.TabStop = False
        '
        'txtID
        '
        Me.txtID.AcceptsReturn = True
        Me.txtID.BackColor = System.Drawing.SystemColors.Window
        Me.txtID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtID.Location = New System.Drawing.Point(859, 56)
        Me.txtID.MaxLength = 0
        Me.txtID.Name = "txtID"
        Me.txtID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtID.Size = New System.Drawing.Size(49, 20)
        Me.txtID.TabIndex = 12
        Me.txtID.TabStop = False
        Me.txtID.Visible = False
        '
        'lstPayees
        '
        Me.lstPayees.BackColor = System.Drawing.Color.White
        Me.lstPayees.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstPayees.DisplayMember = "TaxIdAndEntityName"
        Me.lstPayees.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lstPayees.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstPayees.ItemHeight = 15
        Me.lstPayees.Location = New System.Drawing.Point(8, 148)
        Me.lstPayees.Name = "lstPayees"
        Me.lstPayees.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstPayees.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lstPayees.Size = New System.Drawing.Size(311, 169)
        Me.lstPayees.TabIndex = 4
        Me.lstPayees.TabStop = False
        Me.lstPayees.ValueMember = "Id"
        '
        'cboSort
        '
        Me.cboSort.BackColor = System.Drawing.Color.White
        Me.cboSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSort.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboSort.Location = New System.Drawing.Point(110, 100)
        Me.cboSort.Name = "cboSort"
        Me.cboSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboSort.Size = New System.Drawing.Size(130, 22)
        Me.cboSort.TabIndex = 3
        Me.cboSort.TabStop = False
        Me.cboSort.Text = "Select Sort Option"
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Menu
        Me.Frame8.Controls.Add(Me.opt1094C)
        Me.Frame8.Controls.Add(Me.opt1094B)
        Me.Frame8.Controls.Add(Me.opt1095C)
        Me.Frame8.Controls.Add(Me.opt1095B)
        Me.Frame8.Controls.Add(Me.opt98)
        Me.Frame8.Controls.Add(Me.opt3921)
        Me.Frame8.Controls.Add(Me.opt3922)
        Me.Frame8.Controls.Add(Me.opt5498ESA)
        Me.Frame8.Controls.Add(Me.optW2G)
        Me.Frame8.Controls.Add(Me.opt5498)
        Me.Frame8.Controls.Add(Me.opt98T)
        Me.Frame8.Controls.Add(Me.opt98E)
        Me.Frame8.Controls.Add(Me.opt5498MSA)
        Me.Frame8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame8.Location = New System.Drawing.Point(685, 272)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(153, 166)
        Me.Frame8.TabIndex = 8
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Other Tax Forms"
        '
        'opt1094C
        '
        Me.opt1094C.BackColor = System.Drawing.SystemColors.Menu
        Me.opt1094C.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt1094C.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt1094C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt1094C.Location = New System.Drawing.Point(80, 144)
        Me.opt1094C.Name = "opt1094C"
        Me.opt1094C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt1094C.Size = New System.Drawing.Size(57, 17)
        Me.opt1094C.TabIndex = 130
        Me.opt1094C.Text = "1094-C"
        Me.opt1094C.UseVisualStyleBackColor = False
        '
        'opt1094B
        '
        Me.opt1094B.BackColor = System.Drawing.SystemColors.Menu
        Me.opt1094B.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt1094B.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt1094B.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt1094B.Location = New System.Drawing.Point(80, 120)
        Me.opt1094B.Name = "opt1094B"
        Me.opt1094B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt1094B.Size = New System.Drawing.Size(57, 17)
        Me.opt1094B.TabIndex = 129
        Me.opt1094B.Text = "1094-B"
        Me.opt1094B.UseVisualStyleBackColor = False
        '
        'opt1095C
        '
        Me.opt1095C.BackColor = System.Drawing.SystemColors.Menu
        Me.opt1095C.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt1095C.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt1095C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt1095C.Location = New System.Drawing.Point(16, 144)
        Me.opt1095C.Name = "opt1095C"
        Me.opt1095C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt1095C.Size = New System.Drawing.Size(57, 17)
        Me.opt1095C.TabIndex = 128
        Me.opt1095C.Text = "1095-C"
        Me.opt1095C.UseVisualStyleBackColor = False
        '
        'opt1095B
        '
        Me.opt1095B.BackColor = System.Drawing.SystemColors.Menu
        Me.opt1095B.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt1095B.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt1095B.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt1095B.Location = New System.Drawing.Point(16, 120)
        Me.opt1095B.Name = "opt1095B"
        Me.opt1095B.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt1095B.Size = New System.Drawing.Size(57, 17)
        Me.opt1095B.TabIndex = 127
        Me.opt1095B.Text = "1095-B"
        Me.opt1095B.UseVisualStyleBackColor = False
        '
        'opt98
        '
        Me.opt98.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt98.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt98.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt98.Location = New System.Drawing.Point(75, 22)
        Me.opt98.Name = "opt98"
        Me.opt98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt98.Size = New System.Drawing.Size(67, 14)
        Me.opt98.TabIndex = 106
        Me.opt98.Text = "1098"
        Me.opt98.UseVisualStyleBackColor = False
        '
        'opt3921
        '
        Me.opt3921.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt3921.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt3921.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt3921.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt3921.Location = New System.Drawing.Point(8, 59)
        Me.opt3921.Name = "opt3921"
        Me.opt3921.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt3921.Size = New System.Drawing.Size(60, 14)
        Me.opt3921.TabIndex = 58
        Me.opt3921.Text = "3921"
        Me.opt3921.UseVisualStyleBackColor = False
        '
        'opt3922
        '
        Me.opt3922.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt3922.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt3922.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt3922.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt3922.Location = New System.Drawing.Point(75, 59)
        Me.opt3922.Name = "opt3922"
        Me.opt3922.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt3922.Size = New System.Drawing.Size(67, 14)
        Me.opt3922.TabIndex = 57
        Me.opt3922.Text = "3922"
        Me.opt3922.UseVisualStyleBackColor = False
        '
        'opt5498ESA
        '
        Me.opt5498ESA.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt5498ESA.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt5498ESA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt5498ESA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt5498ESA.Location = New System.Drawing.Point(75, 78)
        Me.opt5498ESA.Name = "opt5498ESA"
        Me.opt5498ESA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt5498ESA.Size = New System.Drawing.Size(71, 14)
        Me.opt5498ESA.TabIndex = 21
        Me.opt5498ESA.Text = "5498 ESA"
        Me.opt5498ESA.UseVisualStyleBackColor = False
        '
        'optW2G
        '
        Me.optW2G.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.optW2G.Cursor = System.Windows.Forms.Cursors.Default
        Me.optW2G.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optW2G.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optW2G.Location = New System.Drawing.Point(8, 22)
        Me.optW2G.Name = "optW2G"
        Me.optW2G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optW2G.Size = New System.Drawing.Size(60, 14)
        Me.optW2G.TabIndex = 17
        Me.optW2G.Text = "W-2G"
        Me.optW2G.UseVisualStyleBackColor = False
        '
        'opt5498
        '
        Me.opt5498.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt5498.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt5498.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt5498.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt5498.Location = New System.Drawing.Point(8, 78)
        Me.opt5498.Name = "opt5498"
        Me.opt5498.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt5498.Size = New System.Drawing.Size(60, 14)
        Me.opt5498.TabIndex = 20
        Me.opt5498.Text = "5498"
        Me.opt5498.UseVisualStyleBackColor = False
        '
        'opt98T
        '
        Me.opt98T.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt98T.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt98T.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt98T.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt98T.Location = New System.Drawing.Point(75, 40)
        Me.opt98T.Name = "opt98T"
        Me.opt98T.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt98T.Size = New System.Drawing.Size(67, 14)
        Me.opt98T.TabIndex = 19
        Me.opt98T.Text = "1098 T"
        Me.opt98T.UseVisualStyleBackColor = False
        '
        'opt98E
        '
        Me.opt98E.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt98E.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt98E.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt98E.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt98E.Location = New System.Drawing.Point(8, 40)
        Me.opt98E.Name = "opt98E"
        Me.opt98E.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt98E.Size = New System.Drawing.Size(60, 14)
        Me.opt98E.TabIndex = 18
        Me.opt98E.Text = "1098 E"
        Me.opt98E.UseVisualStyleBackColor = False
        '
        'opt5498MSA
        '
        Me.opt5498MSA.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.opt5498MSA.Cursor = System.Windows.Forms.Cursors.Default
        Me.opt5498MSA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opt5498MSA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.opt5498MSA.Location = New System.Drawing.Point(8, 96)
        Me.opt5498MSA.Name = "opt5498MSA"
        Me.opt5498MSA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.opt5498MSA.Size = New System.Drawing.Size(74, 14)
        Me.opt5498MSA.TabIndex = 22
        Me.opt5498MSA.Text = "5498 SA"
        Me.opt5498MSA.UseVisualStyleBackColor = False
        '
        'txtLink
        '
        Me.txtLink.AcceptsReturn = True
        Me.txtLink.BackColor = System.Drawing.SystemColors.Window
        Me.txtLink.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLink.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLink.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLink.Location = New System.Drawing.Point(859, 32)
        Me.txtLink.MaxLength = 0
        Me.txtLink.Name = "txtLink"
        Me.txtLink.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLink.Size = New System.Drawing.Size(49, 20)
        Me.txtLink.TabIndex = 23
        Me.txtLink.TabStop = False
        Me.txtLink.Visible = False
        '
        'lstSSN
        '
        Me.lstSSN.BackColor = System.Drawing.SystemColors.Window
        Me.lstSSN.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstSSN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstSSN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSSN.ItemHeight = 14
        Me.lstSSN.Location = New System.Drawing.Point(681, 8)
        Me.lstSSN.Name = "lstSSN"
        Me.lstSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstSSN.Size = New System.Drawing.Size(80, 130)
        Me.lstSSN.TabIndex = 13
        Me.lstSSN.TabStop = False
        '
        'fraYear
        '
        Me.fraYear.BackColor = System.Drawing.SystemColors.Menu
        Me.fraYear.Controls.Add(Me.cboState3C)
        Me.fraYear.Controls.Add(Me.cboYear)
        Me.fraYear.Controls.Add(Me.Label11)
        Me.fraYear.Controls.Add(Me.lblYear)
        Me.fraYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraYear.ForeColor = System.Drawing.Color.Red
        Me.fraYear.Location = New System.Drawing.Point(520, 302)
        Me.fraYear.Name = "fraYear"
        Me.fraYear.Padding = New System.Windows.Forms.Padding(0)
        Me.fraYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraYear.Size = New System.Drawing.Size(137, 74)
        Me.fraYear.TabIndex = 32
        Me.fraYear.TabStop = False
        Me.fraYear.Text = "W-3C Reported"
        Me.fraYear.Visible = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Menu
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(11, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(41, 14)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "State:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblYear
        '
        Me.lblYear.BackColor = System.Drawing.SystemColors.Menu
        Me.lblYear.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblYear.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblYear.Location = New System.Drawing.Point(20, 24)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYear.Size = New System.Drawing.Size(34, 14)
        Me.lblYear.TabIndex = 33
        Me.lblYear.Text = "Year:"
        '
        'fraYearW2C
        '
        Me.fraYearW2C.BackColor = System.Drawing.SystemColors.Menu
        Me.fraYearW2C.Controls.Add(Me.cboYearW2C)
        Me.fraYearW2C.Controls.Add(Me.Label13)
        Me.fraYearW2C.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraYearW2C.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraYearW2C.Location = New System.Drawing.Point(327, 50)
        Me.fraYearW2C.Name = "fraYearW2C"
        Me.fraYearW2C.Padding = New System.Windows.Forms.Padding(0)
        Me.fraYearW2C.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraYearW2C.Size = New System.Drawing.Size(142, 48)
        Me.fraYearW2C.TabIndex = 54
        Me.fraYearW2C.TabStop = False
        Me.fraYearW2C.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Menu
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(16, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(49, 14)
        Me.Label13.TabIndex = 56
        Me.Label13.Text = "Year:"
        '
        'chkSecondForm
        '
        Me.chkSecondForm.AutoSize = True
        Me.chkSecondForm.BackColor = System.Drawing.SystemColors.Menu
        Me.chkSecondForm.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkSecondForm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSecondForm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSecondForm.Location = New System.Drawing.Point(335, 507)
        Me.chkSecondForm.Name = "chkSecondForm"
        Me.chkSecondForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkSecondForm.Size = New System.Drawing.Size(240, 18)
        Me.chkSecondForm.TabIndex = 98
        Me.chkSecondForm.TabStop = False
        Me.chkSecondForm.Text = "Print on second form (2 UP forms only)"
        Me.chkSecondForm.UseVisualStyleBackColor = False
        '
        'lblTopList
        '
        Me.lblTopList.AutoSize = True
        Me.lblTopList.BackColor = System.Drawing.SystemColors.Menu
        Me.lblTopList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTopList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopList.ForeColor = System.Drawing.Color.Blue
        Me.lblTopList.Location = New System.Drawing.Point(8, 131)
        Me.lblTopList.Name = "lblTopList"
        Me.lblTopList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTopList.Size = New System.Drawing.Size(235, 14)
        Me.lblTopList.TabIndex = 123
        Me.lblTopList.Text = "Recipients/Payees without Forms Printed"
        '
        'lblBottomList
        '
        Me.lblBottomList.AutoSize = True
        Me.lblBottomList.BackColor = System.Drawing.SystemColors.Menu
        Me.lblBottomList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBottomList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBottomList.ForeColor = System.Drawing.Color.Blue
        Me.lblBottomList.Location = New System.Drawing.Point(8, 333)
        Me.lblBottomList.Name = "lblBottomList"
        Me.lblBottomList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBottomList.Size = New System.Drawing.Size(217, 14)
        Me.lblBottomList.TabIndex = 122
        Me.lblBottomList.Text = "Recipients/Payees with Forms Printed"
        '
        'lbMoveRecipient
        '
        Me.lbMoveRecipient.AutoSize = True
        Me.lbMoveRecipient.BackColor = System.Drawing.SystemColors.Menu
        Me.lbMoveRecipient.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbMoveRecipient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbMoveRecipient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbMoveRecipient.Location = New System.Drawing.Point(2, 574)
        Me.lbMoveRecipient.Name = "lbMoveRecipient"
        Me.lbMoveRecipient.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbMoveRecipient.Size = New System.Drawing.Size(144, 14)
        Me.lbMoveRecipient.TabIndex = 121
        Me.lbMoveRecipient.Text = "Move Recipients/Payees:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Menu
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(327, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(60, 14)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Tax Form:"
        '
        'lblAnalysis
        '
        Me.lblAnalysis.BackColor = System.Drawing.SystemColors.Menu
        Me.lblAnalysis.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAnalysis.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalysis.ForeColor = System.Drawing.Color.Red
        Me.lblAnalysis.Location = New System.Drawing.Point(8, 600)
        Me.lblAnalysis.Name = "lblAnalysis"
        Me.lblAnalysis.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAnalysis.Size = New System.Drawing.Size(311, 20)
        Me.lblAnalysis.TabIndex = 101
        '
        'lblCount
        '
        Me.lblCount.BackColor = System.Drawing.SystemColors.Menu
        Me.lblCount.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCount.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.ForeColor = System.Drawing.Color.Blue
        Me.lblCount.Location = New System.Drawing.Point(8, 600)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCount.Size = New System.Drawing.Size(300, 13)
        Me.lblCount.TabIndex = 100
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.SystemColors.Menu
        Me.lblMessage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMessage.Location = New System.Drawing.Point(74, 143)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage.Size = New System.Drawing.Size(177, 105)
        Me.lblMessage.TabIndex = 11
        '
        'lbSort
        '
        Me.lbSort.BackColor = System.Drawing.SystemColors.Menu
        Me.lbSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbSort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbSort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbSort.Location = New System.Drawing.Point(7, 104)
        Me.lbSort.Name = "lbSort"
        Me.lbSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbSort.Size = New System.Drawing.Size(100, 17)
        Me.lbSort.TabIndex = 10
        Me.lbSort.Text = "Sort Recipients:  "
        '
        'lbPayer
        '
        Me.lbPayer.AutoSize = True
        Me.lbPayer.BackColor = System.Drawing.SystemColors.Menu
        Me.lbPayer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbPayer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPayer.ForeColor = System.Drawing.Color.Blue
        Me.lbPayer.Location = New System.Drawing.Point(7, 6)
        Me.lbPayer.Name = "lbPayer"
        Me.lbPayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPayer.Size = New System.Drawing.Size(96, 14)
        Me.lbPayer.TabIndex = 0
        Me.lbPayer.Text = "Payer/Company:"
        '
        'txtStateId
        '
        Me.txtStateId.Location = New System.Drawing.Point(560, 560)
        Me.txtStateId.Name = "txtStateId"
        Me.txtStateId.Size = New System.Drawing.Size(79, 21)
        Me.txtStateId.TabIndex = 146
        Me.txtStateId.TabStop = False
        Me.txtStateId.Visible = False
        '
        'lblStateCorrect
        '
        Me.lblStateCorrect.AutoSize = True
        Me.lblStateCorrect.Location = New System.Drawing.Point(558, 474)
        Me.lblStateCorrect.Name = "lblStateCorrect"
        Me.lblStateCorrect.Size = New System.Drawing.Size(0, 15)
        Me.lblStateCorrect.TabIndex = 147
        Me.lblStateCorrect.Visible = False
        '
        'lblStateIdCorrect
        '
        Me.lblStateIdCorrect.AutoSize = True
        Me.lblStateIdCorrect.Location = New System.Drawing.Point(556, 480)
        Me.lblStateIdCorrect.Name = "lblStateIdCorrect"
        Me.lblStateIdCorrect.Size = New System.Drawing.Size(0, 15)
        Me.lblStateIdCorrect.TabIndex = 148
        Me.lblStateIdCorrect.Visible = False
        '
        'lblStateReported
        '
        Me.lblStateReported.AutoSize = True
        Me.lblStateReported.Location = New System.Drawing.Point(578, 480)
        Me.lblStateReported.Name = "lblStateReported"
        Me.lblStateReported.Size = New System.Drawing.Size(0, 15)
        Me.lblStateReported.TabIndex = 149
        Me.lblStateReported.Visible = False
        '
        'lblStateIdReported
        '
        Me.lblStateIdReported.AutoSize = True
        Me.lblStateIdReported.Location = New System.Drawing.Point(596, 476)
        Me.lblStateIdReported.Name = "lblStateIdReported"
        Me.lblStateIdReported.Size = New System.Drawing.Size(0, 15)
        Me.lblStateIdReported.TabIndex = 150
        Me.lblStateIdReported.Visible = False
        '
        'btCallView
        '
        Me.btCallView.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btCallView.Location = New System.Drawing.Point(412, 596)
        Me.btCallView.Name = "btCallView"
        Me.btCallView.Size = New System.Drawing.Size(77, 26)
        Me.btCallView.TabIndex = 151
        Me.btCallView.TabStop = False
        Me.btCallView.Text = "View"
        Me.btCallView.UseVisualStyleBackColor = False
        '
        'TaxPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Menu
        Me.ClientSize = New System.Drawing.Size(663, 628)
        Me.Controls.Add(Me.cboTaxForm)
        Me.Controls.Add(Me.btCallView)
        Me.Controls.Add(Me.lblStateIdReported)
        Me.Controls.Add(Me.lblStateReported)
        Me.Controls.Add(Me.lblStateIdCorrect)
        Me.Controls.Add(Me.lblStateCorrect)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdPreview)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdDown)
        Me.Controls.Add(Me.cmdUp)
        Me.Controls.Add(Me.cmdSelectAll)
        Me.Controls.Add(Me.cmdTestPrint)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.optTop)
        Me.Controls.Add(Me.optBottom)
        Me.Controls.Add(Me.fra1099)
        Me.Controls.Add(Me.chkEfile)
        Me.Controls.Add(Me.FraSSN)
        Me.Controls.Add(Me.chkPrintInstructions)
        Me.Controls.Add(Me.chkTotal)
        Me.Controls.Add(Me.chkVoid)
        Me.Controls.Add(Me.fraPrinting)
        Me.Controls.Add(Me.fraCopy)
        Me.Controls.Add(Me.fraFormat)
        Me.Controls.Add(Me.Frame10)
        Me.Controls.Add(Me.Frame7)
        Me.Controls.Add(Me.txtSort)
        Me.Controls.Add(Me.fra96Info)
        Me.Controls.Add(Me.lstTemp)
        Me.Controls.Add(Me.txtTrans)
        Me.Controls.Add(Me.fraPayees)
        Me.Controls.Add(Me.txtTwipUpDown2)
        Me.Controls.Add(Me.txtTwip2ndForm)
        Me.Controls.Add(Me.txtTwipLeftRight)
        Me.Controls.Add(Me.txtTwipUpDown1)
        Me.Controls.Add(Me.txtCompList)
        Me.Controls.Add(Me.txtCompID)
        Me.Controls.Add(Me.lstPrinted)
        Me.Controls.Add(Me.fraAlign)
        Me.Controls.Add(Me.txtRecipId)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.lstPayees)
        Me.Controls.Add(Me.cboSort)
        Me.Controls.Add(Me.cboPayer)
        Me.Controls.Add(Me.Frame8)
        Me.Controls.Add(Me.txtLink)
        Me.Controls.Add(Me.lstSSN)
        Me.Controls.Add(Me.fraYear)
        Me.Controls.Add(Me.fraYearW2C)
        Me.Controls.Add(Me.chkSecondForm)
        Me.Controls.Add(Me.lblTopList)
        Me.Controls.Add(Me.lblBottomList)
        Me.Controls.Add(Me.lbMoveRecipient)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lblAnalysis)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lbSort)
        Me.Controls.Add(Me.lbPayer)
        Me.Controls.Add(Me.txtStateId)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 113)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1079, 667)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(679, 667)
        Me.Name = "TaxPrint"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Tax Form Printing"
        Me.fraCopy.ResumeLayout(False)
        Me.fraCopy.PerformLayout()
        Me.fraPage1094C.ResumeLayout(False)
        Me.fraOrientation.ResumeLayout(False)
        Me.fraOrientation.PerformLayout()
        Me.fra1099.ResumeLayout(False)
        Me.fra1099.PerformLayout()
        Me.FraSSN.ResumeLayout(False)
        Me.FraSSN.PerformLayout()
        Me.fraPrinting.ResumeLayout(False)
        Me.Picture1.ResumeLayout(False)
        Me.Picture1.PerformLayout()
        Me.fraFormat.ResumeLayout(False)
        Me.Picture3.ResumeLayout(False)
        Me.Picture3.PerformLayout()
        Me.Frame10.ResumeLayout(False)
        Me.Frame7.ResumeLayout(False)
        Me.fra96Info.ResumeLayout(False)
        Me.fra96Info.PerformLayout()
        Me.fraPayees.ResumeLayout(False)
        Me.fraThreshold.ResumeLayout(False)
        Me.fraThreshold.PerformLayout()
        Me.fraAlign.ResumeLayout(False)
        Me.fraAlign.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.fraYear.ResumeLayout(False)
        Me.fraYearW2C.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
