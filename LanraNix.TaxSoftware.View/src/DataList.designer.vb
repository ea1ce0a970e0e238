Partial Class DataList
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataList))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.splitcontainerMain = New System.Windows.Forms.SplitContainer()
        Me.txtCompList = New System.Windows.Forms.TextBox()
        Me.gbxRecipients = New System.Windows.Forms.GroupBox()
        Me.cbGetEfile = New System.Windows.Forms.ComboBox()
        Me.lbFilingMethod = New System.Windows.Forms.Label()
        Me.pnlRecipientSearch = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.cmdSearch = New System.Windows.Forms.Button()
        Me.pnlCount1 = New System.Windows.Forms.Label()
        Me.dgvRecipFormsNotReadyForFiling = New System.Windows.Forms.DataGridView()
        Me.RecipientId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRecipFrmNotReadyTIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRecipFrmNotReadyFname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRecipFrmNotReadyLname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRecipFrmNotReadyCname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecipId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlCount2 = New System.Windows.Forms.Label()
        Me.lblEmployees = New System.Windows.Forms.Label()
        Me.dgvRecipFormsReadyForFiling = New System.Windows.Forms.DataGridView()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecipientTIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecipientFirstName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecipientLastName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecipientCompanyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbReadyToFile = New System.Windows.Forms.Label()
        Me.cboCompany = New System.Windows.Forms.ComboBox()
        Me.lblCompany = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabIrsForm1099misc = New System.Windows.Forms.TabPage()
        Me.btnResizeDisplaySections = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.CmdCancel = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdCompPrint = New System.Windows.Forms.Button()
        Me.cmdNew = New System.Windows.Forms.Button()
        Me.TaxIdAndEntityName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.splitcontainerMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitcontainerMain.Panel1.SuspendLayout()
        Me.splitcontainerMain.Panel2.SuspendLayout()
        Me.splitcontainerMain.SuspendLayout()
        Me.gbxRecipients.SuspendLayout()
        Me.pnlRecipientSearch.SuspendLayout()
        CType(Me.dgvRecipFormsNotReadyForFiling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRecipFormsReadyForFiling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.splitcontainerMain)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1184, 591)
        Me.Panel1.TabIndex = 0
        '
        'splitcontainerMain
        '
        Me.splitcontainerMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.splitcontainerMain.IsSplitterFixed = True
        Me.splitcontainerMain.Location = New System.Drawing.Point(1, -1)
        Me.splitcontainerMain.Name = "splitcontainerMain"
        '
        'splitcontainerMain.Panel1
        '
        Me.splitcontainerMain.Panel1.Controls.Add(Me.txtCompList)
        Me.splitcontainerMain.Panel1.Controls.Add(Me.gbxRecipients)
        Me.splitcontainerMain.Panel1.Controls.Add(Me.cboCompany)
        Me.splitcontainerMain.Panel1.Controls.Add(Me.lblCompany)
        Me.splitcontainerMain.Panel1MinSize = 285
        '
        'splitcontainerMain.Panel2
        '
        Me.splitcontainerMain.Panel2.Controls.Add(Me.TabControl1)
        Me.splitcontainerMain.Panel2.Controls.Add(Me.btnResizeDisplaySections)
        Me.splitcontainerMain.Panel2.Controls.Add(Me.btnSave)
        Me.splitcontainerMain.Panel2.Controls.Add(Me.CmdCancel)
        Me.splitcontainerMain.Panel2.Controls.Add(Me.cmdDelete)
        Me.splitcontainerMain.Panel2.Controls.Add(Me.cmdCompPrint)
        Me.splitcontainerMain.Panel2.Controls.Add(Me.cmdNew)
        Me.splitcontainerMain.Size = New System.Drawing.Size(1180, 593)
        Me.splitcontainerMain.SplitterDistance = 285
        Me.splitcontainerMain.TabIndex = 2
        '
        'txtCompList
        '
        Me.txtCompList.AcceptsReturn = True
        Me.txtCompList.BackColor = System.Drawing.Color.White
        Me.txtCompList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCompList.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCompList.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtCompList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCompList.Location = New System.Drawing.Point(7, 23)
        Me.txtCompList.MaxLength = 0
        Me.txtCompList.Name = "txtCompList"
        Me.txtCompList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCompList.Size = New System.Drawing.Size(251, 14)
        Me.txtCompList.TabIndex = 46
        '
        'gbxRecipients
        '
        Me.gbxRecipients.Controls.Add(Me.cbGetEfile)
        Me.gbxRecipients.Controls.Add(Me.lbFilingMethod)
        Me.gbxRecipients.Controls.Add(Me.pnlRecipientSearch)
        Me.gbxRecipients.Controls.Add(Me.pnlCount1)
        Me.gbxRecipients.Controls.Add(Me.dgvRecipFormsNotReadyForFiling)
        Me.gbxRecipients.Controls.Add(Me.pnlCount2)
        Me.gbxRecipients.Controls.Add(Me.lblEmployees)
        Me.gbxRecipients.Controls.Add(Me.dgvRecipFormsReadyForFiling)
        Me.gbxRecipients.Controls.Add(Me.lbReadyToFile)
        Me.gbxRecipients.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.gbxRecipients.ForeColor = System.Drawing.Color.Black
        Me.gbxRecipients.Location = New System.Drawing.Point(3, 47)
        Me.gbxRecipients.Name = "gbxRecipients"
        Me.gbxRecipients.Size = New System.Drawing.Size(280, 545)
        Me.gbxRecipients.TabIndex = 45
        Me.gbxRecipients.TabStop = False
        Me.gbxRecipients.Text = "Recipients/Payees"
        '
        'cbGetEfile
        '
        Me.cbGetEfile.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.cbGetEfile.FormattingEnabled = True
        Me.cbGetEfile.Items.AddRange(New Object() {"", "Paper", "E-File", "All"})
        Me.cbGetEfile.Location = New System.Drawing.Point(93, 519)
        Me.cbGetEfile.Name = "cbGetEfile"
        Me.cbGetEfile.Size = New System.Drawing.Size(86, 22)
        Me.cbGetEfile.TabIndex = 280
        Me.cbGetEfile.Visible = False
        '
        'lbFilingMethod
        '
        Me.lbFilingMethod.BackColor = System.Drawing.Color.Transparent
        Me.lbFilingMethod.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbFilingMethod.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbFilingMethod.ForeColor = System.Drawing.Color.Blue
        Me.lbFilingMethod.Location = New System.Drawing.Point(3, 522)
        Me.lbFilingMethod.Name = "lbFilingMethod"
        Me.lbFilingMethod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbFilingMethod.Size = New System.Drawing.Size(85, 18)
        Me.lbFilingMethod.TabIndex = 279
        Me.lbFilingMethod.Text = "Filing Method:"
        Me.lbFilingMethod.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbFilingMethod.Visible = False
        '
        'pnlRecipientSearch
        '
        Me.pnlRecipientSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlRecipientSearch.Controls.Add(Me.Label2)
        Me.pnlRecipientSearch.Controls.Add(Me.txtSearch)
        Me.pnlRecipientSearch.Controls.Add(Me.cmdSearch)
        Me.pnlRecipientSearch.Location = New System.Drawing.Point(5, 15)
        Me.pnlRecipientSearch.Name = "pnlRecipientSearch"
        Me.pnlRecipientSearch.Size = New System.Drawing.Size(271, 33)
        Me.pnlRecipientSearch.TabIndex = 41
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(2, 6)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 15)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Search:"
        '
        'txtSearch
        '
        Me.txtSearch.AcceptsReturn = True
        Me.txtSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearch.BackColor = System.Drawing.SystemColors.Window
        Me.txtSearch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSearch.Location = New System.Drawing.Point(55, 3)
        Me.txtSearch.Margin = New System.Windows.Forms.Padding(2)
        Me.txtSearch.MaxLength = 40
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSearch.Size = New System.Drawing.Size(177, 21)
        Me.txtSearch.TabIndex = 21
        Me.txtSearch.TabStop = False
        '
        'cmdSearch
        '
        Me.cmdSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSearch.BackColor = System.Drawing.Color.Transparent
        Me.cmdSearch.BackgroundImage = CType(resources.GetObject("cmdSearch.BackgroundImage"), System.Drawing.Image)
        Me.cmdSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.cmdSearch.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSearch.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmdSearch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSearch.ForeColor = System.Drawing.Color.Transparent
        Me.cmdSearch.Location = New System.Drawing.Point(236, 2)
        Me.cmdSearch.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSearch.Size = New System.Drawing.Size(33, 29)
        Me.cmdSearch.TabIndex = 34
        Me.cmdSearch.TabStop = False
        Me.cmdSearch.UseVisualStyleBackColor = False
        Me.cmdSearch.Visible = False
        '
        'pnlCount1
        '
        Me.pnlCount1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCount1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pnlCount1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pnlCount1.Location = New System.Drawing.Point(3, 251)
        Me.pnlCount1.Name = "pnlCount1"
        Me.pnlCount1.Size = New System.Drawing.Size(271, 18)
        Me.pnlCount1.TabIndex = 35
        Me.pnlCount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgvRecipFormsNotReadyForFiling
        '
        Me.dgvRecipFormsNotReadyForFiling.AllowUserToAddRows = False
        Me.dgvRecipFormsNotReadyForFiling.AllowUserToDeleteRows = False
        Me.dgvRecipFormsNotReadyForFiling.AllowUserToOrderColumns = True
        Me.dgvRecipFormsNotReadyForFiling.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRecipFormsNotReadyForFiling.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RecipientId, Me.colRecipFrmNotReadyTIN, Me.colRecipFrmNotReadyFname, Me.colRecipFrmNotReadyLname, Me.colRecipFrmNotReadyCname, Me.RecipId})
        Me.dgvRecipFormsNotReadyForFiling.Location = New System.Drawing.Point(3, 63)
        Me.dgvRecipFormsNotReadyForFiling.MultiSelect = False
        Me.dgvRecipFormsNotReadyForFiling.Name = "dgvRecipFormsNotReadyForFiling"
        Me.dgvRecipFormsNotReadyForFiling.ReadOnly = True
        Me.dgvRecipFormsNotReadyForFiling.RowHeadersVisible = False
        Me.dgvRecipFormsNotReadyForFiling.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRecipFormsNotReadyForFiling.Size = New System.Drawing.Size(271, 185)
        Me.dgvRecipFormsNotReadyForFiling.TabIndex = 37
        Me.dgvRecipFormsNotReadyForFiling.TabStop = False
        '
        'RecipientId
        '
        Me.RecipientId.DataPropertyName = "Id"
        Me.RecipientId.HeaderText = "Id"
        Me.RecipientId.Name = "RecipientId"
        Me.RecipientId.ReadOnly = True
        Me.RecipientId.Visible = False
        '
        'colRecipFrmNotReadyTIN
        '
        Me.colRecipFrmNotReadyTIN.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colRecipFrmNotReadyTIN.DataPropertyName = "RecipientTIN"
        Me.colRecipFrmNotReadyTIN.HeaderText = "TIN"
        Me.colRecipFrmNotReadyTIN.MinimumWidth = 70
        Me.colRecipFrmNotReadyTIN.Name = "colRecipFrmNotReadyTIN"
        Me.colRecipFrmNotReadyTIN.ReadOnly = True
        Me.colRecipFrmNotReadyTIN.Width = 70
        '
        'colRecipFrmNotReadyFname
        '
        Me.colRecipFrmNotReadyFname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colRecipFrmNotReadyFname.DataPropertyName = "RecipientFirstName"
        Me.colRecipFrmNotReadyFname.HeaderText = "First Name"
        Me.colRecipFrmNotReadyFname.MinimumWidth = 93
        Me.colRecipFrmNotReadyFname.Name = "colRecipFrmNotReadyFname"
        Me.colRecipFrmNotReadyFname.ReadOnly = True
        Me.colRecipFrmNotReadyFname.Width = 93
        '
        'colRecipFrmNotReadyLname
        '
        Me.colRecipFrmNotReadyLname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colRecipFrmNotReadyLname.DataPropertyName = "RecipientLastName"
        Me.colRecipFrmNotReadyLname.HeaderText = "Last Name"
        Me.colRecipFrmNotReadyLname.MinimumWidth = 93
        Me.colRecipFrmNotReadyLname.Name = "colRecipFrmNotReadyLname"
        Me.colRecipFrmNotReadyLname.ReadOnly = True
        Me.colRecipFrmNotReadyLname.Width = 93
        '
        'colRecipFrmNotReadyCname
        '
        Me.colRecipFrmNotReadyCname.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colRecipFrmNotReadyCname.DataPropertyName = "RecipientCompanyName"
        Me.colRecipFrmNotReadyCname.HeaderText = "Company Name"
        Me.colRecipFrmNotReadyCname.MinimumWidth = 120
        Me.colRecipFrmNotReadyCname.Name = "colRecipFrmNotReadyCname"
        Me.colRecipFrmNotReadyCname.ReadOnly = True
        Me.colRecipFrmNotReadyCname.Width = 120
        '
        'RecipId
        '
        Me.RecipId.DataPropertyName = "RecipId"
        Me.RecipId.HeaderText = "RecipId"
        Me.RecipId.Name = "RecipId"
        Me.RecipId.ReadOnly = True
        Me.RecipId.Visible = False
        '
        'pnlCount2
        '
        Me.pnlCount2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCount2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pnlCount2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.pnlCount2.Location = New System.Drawing.Point(3, 496)
        Me.pnlCount2.Name = "pnlCount2"
        Me.pnlCount2.Size = New System.Drawing.Size(271, 18)
        Me.pnlCount2.TabIndex = 36
        Me.pnlCount2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblEmployees
        '
        Me.lblEmployees.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblEmployees.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEmployees.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployees.ForeColor = System.Drawing.Color.Blue
        Me.lblEmployees.Location = New System.Drawing.Point(6, 47)
        Me.lblEmployees.Name = "lblEmployees"
        Me.lblEmployees.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEmployees.Size = New System.Drawing.Size(268, 15)
        Me.lblEmployees.TabIndex = 27
        Me.lblEmployees.Text = "Recipients/payees (forms not ready to file)"
        '
        'dgvRecipFormsReadyForFiling
        '
        Me.dgvRecipFormsReadyForFiling.AllowUserToAddRows = False
        Me.dgvRecipFormsReadyForFiling.AllowUserToDeleteRows = False
        Me.dgvRecipFormsReadyForFiling.AllowUserToOrderColumns = True
        Me.dgvRecipFormsReadyForFiling.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRecipFormsReadyForFiling.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id, Me.RecipientTIN, Me.RecipientFirstName, Me.RecipientLastName, Me.RecipientCompanyName, Me.ClientId})
        Me.dgvRecipFormsReadyForFiling.Location = New System.Drawing.Point(3, 298)
        Me.dgvRecipFormsReadyForFiling.MultiSelect = False
        Me.dgvRecipFormsReadyForFiling.Name = "dgvRecipFormsReadyForFiling"
        Me.dgvRecipFormsReadyForFiling.ReadOnly = True
        Me.dgvRecipFormsReadyForFiling.RowHeadersVisible = False
        Me.dgvRecipFormsReadyForFiling.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRecipFormsReadyForFiling.Size = New System.Drawing.Size(271, 195)
        Me.dgvRecipFormsReadyForFiling.TabIndex = 39
        Me.dgvRecipFormsReadyForFiling.TabStop = False
        '
        'Id
        '
        Me.Id.DataPropertyName = "Id"
        Me.Id.HeaderText = "Id"
        Me.Id.Name = "Id"
        Me.Id.ReadOnly = True
        Me.Id.Visible = False
        '
        'RecipientTIN
        '
        Me.RecipientTIN.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecipientTIN.DataPropertyName = "RecipientTIN"
        Me.RecipientTIN.HeaderText = "TIN"
        Me.RecipientTIN.MinimumWidth = 70
        Me.RecipientTIN.Name = "RecipientTIN"
        Me.RecipientTIN.ReadOnly = True
        Me.RecipientTIN.Width = 70
        '
        'RecipientFirstName
        '
        Me.RecipientFirstName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecipientFirstName.DataPropertyName = "RecipientFirstName"
        Me.RecipientFirstName.HeaderText = "First Name"
        Me.RecipientFirstName.MinimumWidth = 93
        Me.RecipientFirstName.Name = "RecipientFirstName"
        Me.RecipientFirstName.ReadOnly = True
        Me.RecipientFirstName.Width = 93
        '
        'RecipientLastName
        '
        Me.RecipientLastName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecipientLastName.DataPropertyName = "RecipientLastName"
        Me.RecipientLastName.HeaderText = "Last Name"
        Me.RecipientLastName.MinimumWidth = 93
        Me.RecipientLastName.Name = "RecipientLastName"
        Me.RecipientLastName.ReadOnly = True
        Me.RecipientLastName.Width = 93
        '
        'RecipientCompanyName
        '
        Me.RecipientCompanyName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RecipientCompanyName.DataPropertyName = "RecipientCompanyName"
        Me.RecipientCompanyName.HeaderText = "Company Name"
        Me.RecipientCompanyName.MinimumWidth = 120
        Me.RecipientCompanyName.Name = "RecipientCompanyName"
        Me.RecipientCompanyName.ReadOnly = True
        Me.RecipientCompanyName.Width = 120
        '
        'ClientId
        '
        Me.ClientId.DataPropertyName = "ClientId"
        Me.ClientId.HeaderText = "Transaction"
        Me.ClientId.Name = "ClientId"
        Me.ClientId.ReadOnly = True
        Me.ClientId.Visible = False
        '
        'lbReadyToFile
        '
        Me.lbReadyToFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lbReadyToFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbReadyToFile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbReadyToFile.ForeColor = System.Drawing.Color.Blue
        Me.lbReadyToFile.Location = New System.Drawing.Point(2, 282)
        Me.lbReadyToFile.Name = "lbReadyToFile"
        Me.lbReadyToFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbReadyToFile.Size = New System.Drawing.Size(272, 15)
        Me.lbReadyToFile.TabIndex = 19
        Me.lbReadyToFile.Text = "Recipients/payees (forms ready to file)"
        '
        'cboCompany
        '
        Me.cboCompany.BackColor = System.Drawing.Color.White
        Me.cboCompany.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCompany.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboCompany.ForeColor = System.Drawing.Color.Black
        Me.cboCompany.Location = New System.Drawing.Point(3, 19)
        Me.cboCompany.MaxDropDownItems = 15
        Me.cboCompany.Name = "cboCompany"
        Me.cboCompany.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboCompany.Size = New System.Drawing.Size(275, 23)
        Me.cboCompany.TabIndex = 43
        Me.cboCompany.TabStop = False
        '
        'lblCompany
        '
        Me.lblCompany.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblCompany.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCompany.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompany.ForeColor = System.Drawing.Color.Blue
        Me.lblCompany.Location = New System.Drawing.Point(3, 3)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCompany.Size = New System.Drawing.Size(100, 14)
        Me.lblCompany.TabIndex = 42
        Me.lblCompany.Text = "Payer/Company:"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tabIrsForm1099misc)
        Me.TabControl1.ItemSize = New System.Drawing.Size(40, 20)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(890, 559)
        Me.TabControl1.TabIndex = 286
        Me.TabControl1.TabStop = False
        '
        'tabIrsForm1099misc
        '
        Me.tabIrsForm1099misc.AutoScroll = True
        Me.tabIrsForm1099misc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tabIrsForm1099misc.Location = New System.Drawing.Point(4, 24)
        Me.tabIrsForm1099misc.Name = "tabIrsForm1099misc"
        Me.tabIrsForm1099misc.Padding = New System.Windows.Forms.Padding(3)
        Me.tabIrsForm1099misc.Size = New System.Drawing.Size(882, 531)
        Me.tabIrsForm1099misc.TabIndex = 0
        Me.tabIrsForm1099misc.Text = "Form"
        '
        'btnResizeDisplaySections
        '
        Me.btnResizeDisplaySections.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnResizeDisplaySections.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnResizeDisplaySections.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnResizeDisplaySections.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResizeDisplaySections.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnResizeDisplaySections.Location = New System.Drawing.Point(3, 563)
        Me.btnResizeDisplaySections.Name = "btnResizeDisplaySections"
        Me.btnResizeDisplaySections.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnResizeDisplaySections.Size = New System.Drawing.Size(114, 25)
        Me.btnResizeDisplaySections.TabIndex = 285
        Me.btnResizeDisplaySections.TabStop = False
        Me.btnResizeDisplaySections.Text = "<-- Hide Selectors"
        Me.btnResizeDisplaySections.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSave.Enabled = False
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSave.Location = New System.Drawing.Point(794, 563)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSave.Size = New System.Drawing.Size(92, 25)
        Me.btnSave.TabIndex = 284
        Me.btnSave.TabStop = False
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'CmdCancel
        '
        Me.CmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CmdCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdCancel.Enabled = False
        Me.CmdCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdCancel.Location = New System.Drawing.Point(147, 563)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdCancel.Size = New System.Drawing.Size(92, 25)
        Me.CmdCancel.TabIndex = 281
        Me.CmdCancel.TabStop = False
        Me.CmdCancel.Text = "Cancel"
        Me.CmdCancel.UseVisualStyleBackColor = False
        Me.CmdCancel.Visible = False
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.BackColor = System.Drawing.SystemColors.Control
        Me.cmdDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDelete.Enabled = False
        Me.cmdDelete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDelete.Location = New System.Drawing.Point(147, 563)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDelete.Size = New System.Drawing.Size(92, 25)
        Me.cmdDelete.TabIndex = 281
        Me.cmdDelete.TabStop = False
        Me.cmdDelete.Text = "Delete"
        Me.cmdDelete.UseVisualStyleBackColor = False
        '
        'cmdCompPrint
        '
        Me.cmdCompPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCompPrint.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdCompPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCompPrint.Enabled = False
        Me.cmdCompPrint.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCompPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCompPrint.Location = New System.Drawing.Point(694, 563)
        Me.cmdCompPrint.Name = "cmdCompPrint"
        Me.cmdCompPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCompPrint.Size = New System.Drawing.Size(92, 25)
        Me.cmdCompPrint.TabIndex = 282
        Me.cmdCompPrint.TabStop = False
        Me.cmdCompPrint.Text = "Print"
        Me.cmdCompPrint.UseVisualStyleBackColor = False
        '
        'cmdNew
        '
        Me.cmdNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdNew.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdNew.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdNew.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdNew.Location = New System.Drawing.Point(245, 563)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdNew.Size = New System.Drawing.Size(92, 25)
        Me.cmdNew.TabIndex = 283
        Me.cmdNew.TabStop = False
        Me.cmdNew.Text = "New"
        Me.cmdNew.UseVisualStyleBackColor = False
        '
        'TaxIdAndEntityName
        '
        Me.TaxIdAndEntityName.Name = "TaxIdAndEntityName"
        '
        'DataList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1184, 591)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(6, 69)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1260, 630)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 615)
        Me.Name = "DataList"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Payer and Recipient Selection"
        Me.Panel1.ResumeLayout(False)
        Me.splitcontainerMain.Panel1.ResumeLayout(False)
        Me.splitcontainerMain.Panel1.PerformLayout()
        Me.splitcontainerMain.Panel2.ResumeLayout(False)
        CType(Me.splitcontainerMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitcontainerMain.ResumeLayout(False)
        Me.gbxRecipients.ResumeLayout(False)
        Me.pnlRecipientSearch.ResumeLayout(False)
        Me.pnlRecipientSearch.PerformLayout()
        CType(Me.dgvRecipFormsNotReadyForFiling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRecipFormsReadyForFiling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
