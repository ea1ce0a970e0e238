<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRegistration
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents cmdClose As System.Windows.Forms.Button
	Public WithEvents cmdApply As System.Windows.Forms.Button
	Public WithEvents cmdNext As System.Windows.Forms.Button
	Public WithEvents txtEmail As System.Windows.Forms.TextBox
	Public WithEvents txtProductKey As System.Windows.Forms.TextBox
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents lblNotes As System.Windows.Forms.Label
	Public WithEvents fraInfo As System.Windows.Forms.Panel
	Public WithEvents lblKeyApply As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents fraApply As System.Windows.Forms.Panel
	Public WithEvents lblInfo1 As System.Windows.Forms.Label
	Public WithEvents lblInfo2 As System.Windows.Forms.Label
	Public WithEvents lblEmailMsg As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents lblKey As System.Windows.Forms.Label
	Public WithEvents picRegister_0 As System.Windows.Forms.Panel
	Public WithEvents cmdYES As System.Windows.Forms.Button
	Public WithEvents chkDoNotShow As System.Windows.Forms.CheckBox
	Public WithEvents lblTitle As System.Windows.Forms.Label
	Public WithEvents lblRegisterInfo As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents lblSoftware As System.Windows.Forms.Label
	Public WithEvents picRegister_1 As System.Windows.Forms.Panel
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.cmdClose = New System.Windows.Forms.Button
		Me.picRegister_0 = New System.Windows.Forms.Panel
		Me.cmdApply = New System.Windows.Forms.Button
		Me.cmdNext = New System.Windows.Forms.Button
		Me.txtEmail = New System.Windows.Forms.TextBox
		Me.txtProductKey = New System.Windows.Forms.TextBox
		Me.fraInfo = New System.Windows.Forms.Panel
		Me.Label16 = New System.Windows.Forms.Label
		Me.lblNotes = New System.Windows.Forms.Label
		Me.lblInfo1 = New System.Windows.Forms.Label
		Me.lblInfo2 = New System.Windows.Forms.Label
		Me.lblEmailMsg = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.lblKey = New System.Windows.Forms.Label
		Me.fraApply = New System.Windows.Forms.Panel
		Me.lblKeyApply = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.picRegister_1 = New System.Windows.Forms.Panel
		Me.cmdYES = New System.Windows.Forms.Button
		Me.chkDoNotShow = New System.Windows.Forms.CheckBox
		Me.lblTitle = New System.Windows.Forms.Label
		Me.lblRegisterInfo = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.lblSoftware = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.picRegister_0.SuspendLayout()
		Me.fraInfo.SuspendLayout()
		Me.fraApply.SuspendLayout()
		Me.picRegister_1.SuspendLayout()
		Me.SuspendLayout()
		Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClose.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClose.Location = New System.Drawing.Point(312, 392)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClose.Size = New System.Drawing.Size(73, 25)
		Me.cmdClose.TabIndex = 31
		Me.cmdClose.TabStop = False
		Me.cmdClose.Text = "Close"
		Me.cmdClose.UseVisualStyleBackColor = False
		Me.cmdClose.Visible = False
		Me.picRegister_0.BackColor = System.Drawing.SystemColors.Menu
		Me.picRegister_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.picRegister_0.Controls.Add(Me.cmdApply)
		Me.picRegister_0.Controls.Add(Me.cmdNext)
		Me.picRegister_0.Controls.Add(Me.txtEmail)
		Me.picRegister_0.Controls.Add(Me.txtProductKey)
		Me.picRegister_0.Controls.Add(Me.fraInfo)
		Me.picRegister_0.Controls.Add(Me.lblInfo1)
		Me.picRegister_0.Controls.Add(Me.lblInfo2)
		Me.picRegister_0.Controls.Add(Me.lblEmailMsg)
		Me.picRegister_0.Controls.Add(Me.Label1)
		Me.picRegister_0.Controls.Add(Me.Label11)
		Me.picRegister_0.Controls.Add(Me.Label9)
		Me.picRegister_0.Controls.Add(Me.lblKey)
		Me.picRegister_0.Controls.Add(Me.fraApply)
		Me.picRegister_0.Controls.Add(Me.Label10)
		Me.picRegister_0.Cursor = System.Windows.Forms.Cursors.Default
		Me.picRegister_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.picRegister_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.picRegister_0.Location = New System.Drawing.Point(1, 1)
		Me.picRegister_0.Name = "picRegister_0"
		Me.picRegister_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.picRegister_0.Size = New System.Drawing.Size(381, 369)
		Me.picRegister_0.TabIndex = 0
		Me.picRegister_0.TabStop = True
		Me.cmdApply.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.cmdApply.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdApply.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdApply.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdApply.Location = New System.Drawing.Point(280, 195)
		Me.cmdApply.Name = "cmdApply"
		Me.cmdApply.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdApply.Size = New System.Drawing.Size(80, 25)
		Me.cmdApply.TabIndex = 5
		Me.cmdApply.Text = "OK"
		Me.cmdApply.UseVisualStyleBackColor = False
		Me.cmdNext.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.cmdNext.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdNext.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdNext.Location = New System.Drawing.Point(287, 330)
		Me.cmdNext.Name = "cmdNext"
		Me.cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdNext.Size = New System.Drawing.Size(80, 25)
		Me.cmdNext.TabIndex = 7
		Me.cmdNext.Text = "OK"
		Me.cmdNext.UseVisualStyleBackColor = False
		Me.txtEmail.AcceptsReturn = True
		Me.txtEmail.BackColor = System.Drawing.SystemColors.Window
		Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtEmail.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEmail.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtEmail.Location = New System.Drawing.Point(161, 96)
		Me.txtEmail.MaxLength = 0
		Me.txtEmail.Name = "txtEmail"
		Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtEmail.Size = New System.Drawing.Size(200, 22)
		Me.txtEmail.TabIndex = 2
		Me.txtProductKey.AcceptsReturn = True
		Me.txtProductKey.BackColor = System.Drawing.SystemColors.Window
		Me.txtProductKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtProductKey.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtProductKey.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtProductKey.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtProductKey.Location = New System.Drawing.Point(161, 160)
		Me.txtProductKey.MaxLength = 15
		Me.txtProductKey.Name = "txtProductKey"
		Me.txtProductKey.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtProductKey.Size = New System.Drawing.Size(200, 25)
		Me.txtProductKey.TabIndex = 3
		Me.txtProductKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.fraInfo.BackColor = System.Drawing.Color.Transparent
		Me.fraInfo.Controls.Add(Me.Label16)
		Me.fraInfo.Controls.Add(Me.lblNotes)
		Me.fraInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.fraInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraInfo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraInfo.Location = New System.Drawing.Point(11, 220)
		Me.fraInfo.Name = "fraInfo"
		Me.fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraInfo.Size = New System.Drawing.Size(345, 103)
		Me.fraInfo.TabIndex = 8
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.Color.Red
		Me.Label16.Location = New System.Drawing.Point(4, 60)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(334, 34)
		Me.Label16.TabIndex = 28
		Me.Label16.Text = "If you do not have an email address, you can create one for free on sites like gm" & _
			"ail.com, yahoo.com and aol.com"
		Me.lblNotes.BackColor = System.Drawing.Color.Transparent
		Me.lblNotes.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblNotes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblNotes.ForeColor = System.Drawing.Color.Red
		Me.lblNotes.Location = New System.Drawing.Point(4, 20)
		Me.lblNotes.Name = "lblNotes"
		Me.lblNotes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblNotes.Size = New System.Drawing.Size(333, 35)
		Me.lblNotes.TabIndex = 9
		Me.lblNotes.Text = "Notes: Product key can be found on the CD or the CD Sleeve."
		Me.lblInfo1.AutoSize = True
		Me.lblInfo1.BackColor = System.Drawing.Color.Transparent
		Me.lblInfo1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo1.ForeColor = System.Drawing.Color.Black
		Me.lblInfo1.Location = New System.Drawing.Point(14, 328)
		Me.lblInfo1.Name = "lblInfo1"
		Me.lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo1.Size = New System.Drawing.Size(121, 14)
		Me.lblInfo1.TabIndex = 30
		Me.lblInfo1.Text = "Lost your Product Key?"
		Me.lblInfo2.AutoSize = True
		Me.lblInfo2.BackColor = System.Drawing.Color.Transparent
		Me.lblInfo2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblInfo2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInfo2.ForeColor = System.Drawing.Color.Black
		Me.lblInfo2.Location = New System.Drawing.Point(14, 344)
		Me.lblInfo2.Name = "lblInfo2"
		Me.lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInfo2.Size = New System.Drawing.Size(150, 14)
		Me.lblInfo2.TabIndex = 29
		Me.lblInfo2.Text = "Email support@helpdesk.example"
		Me.lblEmailMsg.BackColor = System.Drawing.Color.Transparent
		Me.lblEmailMsg.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblEmailMsg.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEmailMsg.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblEmailMsg.Location = New System.Drawing.Point(163, 122)
		Me.lblEmailMsg.Name = "lblEmailMsg"
		Me.lblEmailMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblEmailMsg.Size = New System.Drawing.Size(210, 25)
		Me.lblEmailMsg.TabIndex = 27
		Me.lblEmailMsg.Text = "Email address is required to communicate software updates and IRS compliance cha" & _
			"nges."
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.Black
		Me.Label1.Location = New System.Drawing.Point(24, 100)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(127, 17)
		Me.Label1.TabIndex = 26
		Me.Label1.Text = "Enter Email Address: "
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.ForeColor = System.Drawing.Color.Black
		Me.Label11.Location = New System.Drawing.Point(19, 45)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(340, 34)
		Me.Label11.TabIndex = 6
		Me.Label11.Text = "Enter your Software Product Key in order to unlock the features in your software."
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.Black
		Me.Label9.Location = New System.Drawing.Point(16, 14)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(213, 24)
		Me.Label9.TabIndex = 1
		Me.Label9.Text = "Install Product Key"
		Me.lblKey.BackColor = System.Drawing.Color.Transparent
		Me.lblKey.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblKey.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblKey.ForeColor = System.Drawing.Color.Black
		Me.lblKey.Location = New System.Drawing.Point(24, 164)
		Me.lblKey.Name = "lblKey"
		Me.lblKey.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblKey.Size = New System.Drawing.Size(127, 17)
		Me.lblKey.TabIndex = 4
		Me.lblKey.Text = "Enter Product Key: "
		Me.fraApply.BackColor = System.Drawing.Color.Transparent
		Me.fraApply.Controls.Add(Me.lblKeyApply)
		Me.fraApply.Controls.Add(Me.Label14)
		Me.fraApply.Cursor = System.Windows.Forms.Cursors.Default
		Me.fraApply.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraApply.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraApply.Location = New System.Drawing.Point(25, 220)
		Me.fraApply.Name = "fraApply"
		Me.fraApply.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraApply.Size = New System.Drawing.Size(345, 100)
		Me.fraApply.TabIndex = 10
		Me.fraApply.Visible = False
		Me.lblKeyApply.BackColor = System.Drawing.Color.Transparent
		Me.lblKeyApply.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblKeyApply.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblKeyApply.ForeColor = System.Drawing.Color.Black
		Me.lblKeyApply.Location = New System.Drawing.Point(16, 27)
		Me.lblKeyApply.Name = "lblKeyApply"
		Me.lblKeyApply.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblKeyApply.Size = New System.Drawing.Size(317, 20)
		Me.lblKeyApply.TabIndex = 11
		Me.lblKeyApply.Text = "Your Product key and email have been applied."
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.Color.Black
		Me.Label14.Location = New System.Drawing.Point(16, 60)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(313, 20)
		Me.Label14.TabIndex = 12
		Me.Label14.Text = "Click OK to begin using your software."
		Me.picRegister_1.BackColor = System.Drawing.SystemColors.Menu
		Me.picRegister_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.picRegister_1.Controls.Add(Me.cmdYES)
		Me.picRegister_1.Controls.Add(Me.chkDoNotShow)
		Me.picRegister_1.Controls.Add(Me.lblTitle)
		Me.picRegister_1.Controls.Add(Me.lblRegisterInfo)
		Me.picRegister_1.Controls.Add(Me.Label2)
		Me.picRegister_1.Controls.Add(Me.Label3)
		Me.picRegister_1.Controls.Add(Me.Label4)
		Me.picRegister_1.Controls.Add(Me.Label5)
		Me.picRegister_1.Controls.Add(Me.Label6)
		Me.picRegister_1.Controls.Add(Me.Label7)
		Me.picRegister_1.Controls.Add(Me.Label8)
		Me.picRegister_1.Controls.Add(Me.lblSoftware)
		Me.picRegister_1.Cursor = System.Windows.Forms.Cursors.Default
		Me.picRegister_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.picRegister_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.picRegister_1.Location = New System.Drawing.Point(1, 1)
		Me.picRegister_1.Name = "picRegister_1"
		Me.picRegister_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.picRegister_1.Size = New System.Drawing.Size(381, 320)
		Me.picRegister_1.TabIndex = 13
		Me.picRegister_1.TabStop = True
		Me.picRegister_1.Visible = False
		Me.cmdYES.BackColor = System.Drawing.SystemColors.ButtonFace
		Me.cmdYES.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdYES.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdYES.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdYES.Location = New System.Drawing.Point(144, 280)
		Me.cmdYES.Name = "cmdYES"
		Me.cmdYES.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdYES.Size = New System.Drawing.Size(100, 25)
		Me.cmdYES.TabIndex = 16
		Me.cmdYES.Text = "Register Now"
		Me.cmdYES.UseVisualStyleBackColor = False
		Me.chkDoNotShow.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.chkDoNotShow.Cursor = System.Windows.Forms.Cursors.Default
		Me.chkDoNotShow.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkDoNotShow.ForeColor = System.Drawing.Color.Black
		Me.chkDoNotShow.Location = New System.Drawing.Point(10, 354)
		Me.chkDoNotShow.Name = "chkDoNotShow"
		Me.chkDoNotShow.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkDoNotShow.Size = New System.Drawing.Size(241, 15)
		Me.chkDoNotShow.TabIndex = 14
		Me.chkDoNotShow.TabStop = False
		Me.chkDoNotShow.Text = "Do not show this message again"
		Me.chkDoNotShow.UseVisualStyleBackColor = False
		Me.chkDoNotShow.Visible = False
		Me.lblTitle.BackColor = System.Drawing.Color.Transparent
		Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitle.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitle.ForeColor = System.Drawing.Color.Black
		Me.lblTitle.Location = New System.Drawing.Point(8, 16)
		Me.lblTitle.Name = "lblTitle"
		Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitle.Size = New System.Drawing.Size(267, 27)
		Me.lblTitle.TabIndex = 25
		Me.lblTitle.Text = "Register Your Software"
		Me.lblRegisterInfo.BackColor = System.Drawing.Color.Transparent
		Me.lblRegisterInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblRegisterInfo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRegisterInfo.ForeColor = System.Drawing.Color.Black
		Me.lblRegisterInfo.Location = New System.Drawing.Point(15, 54)
		Me.lblRegisterInfo.Name = "lblRegisterInfo"
		Me.lblRegisterInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblRegisterInfo.Size = New System.Drawing.Size(340, 41)
		Me.lblRegisterInfo.TabIndex = 24
		Me.lblRegisterInfo.Text = "Get the most out of your software."
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Black
		Me.Label2.Location = New System.Drawing.Point(15, 107)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(273, 24)
		Me.Label2.TabIndex = 23
		Me.Label2.Text = "Why Should I Register?"
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.Color.Black
		Me.Label3.Location = New System.Drawing.Point(27, 137)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(17, 17)
		Me.Label3.TabIndex = 22
		Me.Label3.Text = "*"
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.Color.Black
		Me.Label4.Location = New System.Drawing.Point(44, 139)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(320, 17)
		Me.Label4.TabIndex = 21
		Me.Label4.Text = "Receive all compliance tax updates for the season"
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.Color.Black
		Me.Label5.Location = New System.Drawing.Point(27, 164)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(17, 17)
		Me.Label5.TabIndex = 20
		Me.Label5.Text = "*"
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.Color.Black
		Me.Label6.Location = New System.Drawing.Point(44, 166)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(320, 17)
		Me.Label6.TabIndex = 19
		Me.Label6.Text = "Receive important notices regarding tax filings"
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.Color.Black
		Me.Label7.Location = New System.Drawing.Point(27, 191)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(17, 17)
		Me.Label7.TabIndex = 18
		Me.Label7.Text = "*"
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.Black
		Me.Label8.Location = New System.Drawing.Point(44, 194)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(334, 17)
		Me.Label8.TabIndex = 17
		Me.Label8.Text = "We will not share your registration with third party vendors"
		Me.lblSoftware.BackColor = System.Drawing.Color.Transparent
		Me.lblSoftware.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblSoftware.Font = New System.Drawing.Font("Arial", 10.25!, System.Drawing.FontStyle.Bold)
		Me.lblSoftware.ForeColor = System.Drawing.Color.Black
		Me.lblSoftware.Location = New System.Drawing.Point(16, 225)
		Me.lblSoftware.Name = "lblSoftware"
		Me.lblSoftware.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblSoftware.Size = New System.Drawing.Size(353, 44)
		Me.lblSoftware.TabIndex = 15
		Me.lblSoftware.Text = "Thank you"
		Me.lblSoftware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(24, 181)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(140, 28)
		Me.Label10.TabIndex = 31
		Me.Label10.Text = "(Please enter the product key provided without spaces.)"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(384, 371)
		Me.Controls.Add(Me.cmdClose)
		Me.Controls.Add(Me.picRegister_0)
		Me.Controls.Add(Me.picRegister_1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(3, 25)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(400, 410)
		Me.MinimizeBox = False
		Me.Name = "FrmRegistration"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowIcon = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Title"
		Me.picRegister_0.ResumeLayout(False)
		Me.picRegister_0.PerformLayout()
		Me.fraInfo.ResumeLayout(False)
		Me.fraApply.ResumeLayout(False)
		Me.picRegister_1.ResumeLayout(False)
		Me.ResumeLayout(False)
		
	End Sub
	Public WithEvents Label10 As System.Windows.Forms.Label
#End Region 
End Class
