Partial Class TutorialOnScreen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblSupportLink = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblVideo = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.fraGuide = New System.Windows.Forms.Panel()
        Me.tabTutorial_TabPage0 = New System.Windows.Forms.TabPage()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.msg1_1 = New System.Windows.Forms.RichTextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.msg1_2 = New System.Windows.Forms.RichTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.msg1_3 = New System.Windows.Forms.RichTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.msg1_4 = New System.Windows.Forms.RichTextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lblSupportStep1 = New System.Windows.Forms.Label()
        Me.fraStep1 = New System.Windows.Forms.Panel()
        Me.tabTutorial_TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.msg2_1 = New System.Windows.Forms.RichTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.msg2_2 = New System.Windows.Forms.RichTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.msg2_3 = New System.Windows.Forms.RichTextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblEmployee = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblSupportStep2 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.fraStep2 = New System.Windows.Forms.Panel()
        Me.tabTutorial_TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.msg3_1 = New System.Windows.Forms.RichTextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.msg3_2 = New System.Windows.Forms.RichTextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.msg3_3 = New System.Windows.Forms.RichTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.msg3_4 = New System.Windows.Forms.RichTextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.msg3_5 = New System.Windows.Forms.RichTextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.lblSupportStep3 = New System.Windows.Forms.Label()
        Me.fraStep3 = New System.Windows.Forms.Panel()
        Me.tabTutorial_TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.msgPrint_1 = New System.Windows.Forms.RichTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.msgPrint_2 = New System.Windows.Forms.RichTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.msgPrint_3 = New System.Windows.Forms.RichTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.msgPrint_4 = New System.Windows.Forms.RichTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.msgPrint_5 = New System.Windows.Forms.RichTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.msgPrint_6 = New System.Windows.Forms.RichTextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.msgPrint_7 = New System.Windows.Forms.RichTextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.msgPrint_8 = New System.Windows.Forms.RichTextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.msgPrint_9 = New System.Windows.Forms.RichTextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.msgPrint_10 = New System.Windows.Forms.RichTextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblSupportStep4 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.fraStep4 = New System.Windows.Forms.Panel()
        Me.tabTutorial_TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.lbSupportACA = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.lbVideoACA = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TabPageACA0 = New System.Windows.Forms.TabPage()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.msgACA1_1 = New System.Windows.Forms.RichTextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.msgACA1_2 = New System.Windows.Forms.RichTextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.msgACA1_3 = New System.Windows.Forms.RichTextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.msgACA1_4 = New System.Windows.Forms.RichTextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.lbSupportACAstep1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.tabPageACA1 = New System.Windows.Forms.TabPage()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.msgACA2_1 = New System.Windows.Forms.RichTextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.msgACA2_2 = New System.Windows.Forms.RichTextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.msgACA2_3 = New System.Windows.Forms.RichTextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.lbEmployeeACA = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.lbSupportACAstep2 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.tabPageACA2 = New System.Windows.Forms.TabPage()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.msgACA3_1 = New System.Windows.Forms.RichTextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.msgACA3_2 = New System.Windows.Forms.RichTextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.msgACA3_3 = New System.Windows.Forms.RichTextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.msgACA3_4 = New System.Windows.Forms.RichTextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.msgACA3_5 = New System.Windows.Forms.RichTextBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.lbSupportACAstep3 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.tabPageACA3 = New System.Windows.Forms.TabPage()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.msgACA4_1 = New System.Windows.Forms.RichTextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.msgACA4_2 = New System.Windows.Forms.RichTextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.msgACA4_3 = New System.Windows.Forms.RichTextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.msgACA4_4 = New System.Windows.Forms.RichTextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.msgACA4_5 = New System.Windows.Forms.RichTextBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.msgACA4_6 = New System.Windows.Forms.RichTextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.msgACA4_7 = New System.Windows.Forms.RichTextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.lbSupportACAstep4 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.tabPageACA4 = New System.Windows.Forms.TabPage()
        Me.tabTutorial = New System.Windows.Forms.TabControl()
        Me.TabACAguide = New System.Windows.Forms.TabControl()
        Me.chkDoNotShow = New System.Windows.Forms.CheckBox()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.fraGuide.SuspendLayout()
        Me.tabTutorial_TabPage0.SuspendLayout()
        Me.tabTutorial.SuspendLayout()
        Me.fraStep1.SuspendLayout()
        Me.tabTutorial_TabPage1.SuspendLayout()
        Me.fraStep2.SuspendLayout()
        Me.tabTutorial_TabPage2.SuspendLayout()
        Me.fraStep3.SuspendLayout()
        Me.tabTutorial_TabPage3.SuspendLayout()
        Me.fraStep4.SuspendLayout()
        Me.tabTutorial_TabPage4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPageACA0.SuspendLayout()
        Me.TabACAguide.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabPageACA1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tabPageACA2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.tabPageACA3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.tabPageACA4.SuspendLayout()
        Me.tabTutorial.SuspendLayout()
        Me.TabACAguide.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(560, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Welcome to the on-screen instructions"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(10, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(560, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "These pages take you through the software one step at a time."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 18)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Step 1"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(85, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(485, 18)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Add your payers."
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 18)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Step 2"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(85, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(485, 18)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Add your recipients."
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 110)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 18)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Step 3"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(85, 110)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(485, 18)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Create your tax forms."
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 132)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 18)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Step 4"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(85, 132)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(485, 18)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "Print your tax forms."
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(10, 154)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(560, 18)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Click Next to begin, or choose a tab above."
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label33.Location = New System.Drawing.Point(10, 176)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(560, 18)
        Me.Label33.TabIndex = 11
        Me.Label33.Text = "Need help?"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label41.Location = New System.Drawing.Point(10, 198)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(330, 18)
        Me.Label41.TabIndex = 12
        Me.Label41.Text = "Our support site answers the most common questions:"
        '
        'lblSupportLink
        '
        Me.lblSupportLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSupportLink.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupportLink.ForeColor = System.Drawing.Color.Blue
        Me.lblSupportLink.Location = New System.Drawing.Point(345, 198)
        Me.lblSupportLink.Name = "lblSupportLink"
        Me.lblSupportLink.Size = New System.Drawing.Size(225, 18)
        Me.lblSupportLink.TabIndex = 13
        Me.lblSupportLink.Text = "Visit the support site"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label44.Location = New System.Drawing.Point(10, 220)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(330, 18)
        Me.Label44.TabIndex = 14
        Me.Label44.Text = "A short video shows every step:"
        '
        'lblVideo
        '
        Me.lblVideo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblVideo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideo.ForeColor = System.Drawing.Color.Blue
        Me.lblVideo.Location = New System.Drawing.Point(345, 220)
        Me.lblVideo.Name = "lblVideo"
        Me.lblVideo.Size = New System.Drawing.Size(225, 18)
        Me.lblVideo.TabIndex = 15
        Me.lblVideo.Text = "Watch the how-to video"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label42.Location = New System.Drawing.Point(10, 242)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(560, 18)
        Me.Label42.TabIndex = 16
        Me.Label42.Text = "You can open these instructions again at any time:"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label45.Location = New System.Drawing.Point(10, 264)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(560, 18)
        Me.Label45.TabIndex = 17
        Me.Label45.Text = "Help > On-Screen Instructions."
        '
        'fraGuide
        '
        Me.fraGuide.Controls.Add(Me.Label1)
        Me.fraGuide.Controls.Add(Me.Label2)
        Me.fraGuide.Controls.Add(Me.Label3)
        Me.fraGuide.Controls.Add(Me.Label4)
        Me.fraGuide.Controls.Add(Me.Label5)
        Me.fraGuide.Controls.Add(Me.Label6)
        Me.fraGuide.Controls.Add(Me.Label7)
        Me.fraGuide.Controls.Add(Me.Label8)
        Me.fraGuide.Controls.Add(Me.Label9)
        Me.fraGuide.Controls.Add(Me.Label10)
        Me.fraGuide.Controls.Add(Me.Label11)
        Me.fraGuide.Controls.Add(Me.Label33)
        Me.fraGuide.Controls.Add(Me.Label41)
        Me.fraGuide.Controls.Add(Me.lblSupportLink)
        Me.fraGuide.Controls.Add(Me.Label44)
        Me.fraGuide.Controls.Add(Me.lblVideo)
        Me.fraGuide.Controls.Add(Me.Label42)
        Me.fraGuide.Controls.Add(Me.Label45)
        Me.fraGuide.AutoScroll = True
        Me.fraGuide.BackColor = System.Drawing.Color.White
        Me.fraGuide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraGuide.Location = New System.Drawing.Point(3, 3)
        Me.fraGuide.Name = "fraGuide"
        Me.fraGuide.Size = New System.Drawing.Size(590, 446)
        Me.fraGuide.TabIndex = 0
        '
        'tabTutorial_TabPage0
        '
        Me.tabTutorial_TabPage0.Controls.Add(Me.fraGuide)
        Me.tabTutorial_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me.tabTutorial_TabPage0.Name = "tabTutorial_TabPage0"
        Me.tabTutorial_TabPage0.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTutorial_TabPage0.Size = New System.Drawing.Size(596, 452)
        Me.tabTutorial_TabPage0.TabIndex = 0
        Me.tabTutorial_TabPage0.Text = "Getting Started"
        Me.tabTutorial_TabPage0.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(10, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(560, 24)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Step 1: Add your payers"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(10, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 18)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "1."
        '
        'msg1_1
        '
        Me.msg1_1.BackColor = System.Drawing.Color.White
        Me.msg1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msg1_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msg1_1.Location = New System.Drawing.Point(45, 44)
        Me.msg1_1.Name = "msg1_1"
        Me.msg1_1.ReadOnly = True
        Me.msg1_1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msg1_1.Size = New System.Drawing.Size(525, 34)
        Me.msg1_1.TabIndex = 2
        Me.msg1_1.TabStop = False
        Me.msg1_1.Text = ""
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(10, 83)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 18)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "2."
        '
        'msg1_2
        '
        Me.msg1_2.BackColor = System.Drawing.Color.White
        Me.msg1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msg1_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msg1_2.Location = New System.Drawing.Point(45, 82)
        Me.msg1_2.Name = "msg1_2"
        Me.msg1_2.ReadOnly = True
        Me.msg1_2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msg1_2.Size = New System.Drawing.Size(525, 34)
        Me.msg1_2.TabIndex = 4
        Me.msg1_2.TabStop = False
        Me.msg1_2.Text = ""
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(10, 121)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 18)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "3."
        '
        'msg1_3
        '
        Me.msg1_3.BackColor = System.Drawing.Color.White
        Me.msg1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msg1_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msg1_3.Location = New System.Drawing.Point(45, 120)
        Me.msg1_3.Name = "msg1_3"
        Me.msg1_3.ReadOnly = True
        Me.msg1_3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msg1_3.Size = New System.Drawing.Size(525, 34)
        Me.msg1_3.TabIndex = 6
        Me.msg1_3.TabStop = False
        Me.msg1_3.Text = ""
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(10, 159)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 18)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "4."
        '
        'msg1_4
        '
        Me.msg1_4.BackColor = System.Drawing.Color.White
        Me.msg1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msg1_4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msg1_4.Location = New System.Drawing.Point(45, 158)
        Me.msg1_4.Name = "msg1_4"
        Me.msg1_4.ReadOnly = True
        Me.msg1_4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msg1_4.Size = New System.Drawing.Size(525, 34)
        Me.msg1_4.TabIndex = 8
        Me.msg1_4.TabStop = False
        Me.msg1_4.Text = ""
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(10, 196)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(70, 18)
        Me.Label43.TabIndex = 9
        Me.Label43.Text = "Tip:"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label46.Location = New System.Drawing.Point(85, 196)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(485, 18)
        Me.Label46.TabIndex = 10
        Me.Label46.Text = "A payer is the business or person that issues the forms."
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label48.Location = New System.Drawing.Point(10, 218)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(560, 18)
        Me.Label48.TabIndex = 11
        Me.Label48.Text = "Questions?"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label49.Location = New System.Drawing.Point(10, 240)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(330, 18)
        Me.Label49.TabIndex = 12
        Me.Label49.Text = "See the answers to common questions on our"
        '
        'lblSupportStep1
        '
        Me.lblSupportStep1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSupportStep1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupportStep1.ForeColor = System.Drawing.Color.Blue
        Me.lblSupportStep1.Location = New System.Drawing.Point(345, 240)
        Me.lblSupportStep1.Name = "lblSupportStep1"
        Me.lblSupportStep1.Size = New System.Drawing.Size(225, 18)
        Me.lblSupportStep1.TabIndex = 13
        Me.lblSupportStep1.Text = "support site"
        '
        'fraStep1
        '
        Me.fraStep1.Controls.Add(Me.Label18)
        Me.fraStep1.Controls.Add(Me.Label19)
        Me.fraStep1.Controls.Add(Me.msg1_1)
        Me.fraStep1.Controls.Add(Me.Label23)
        Me.fraStep1.Controls.Add(Me.msg1_2)
        Me.fraStep1.Controls.Add(Me.Label28)
        Me.fraStep1.Controls.Add(Me.msg1_3)
        Me.fraStep1.Controls.Add(Me.Label30)
        Me.fraStep1.Controls.Add(Me.msg1_4)
        Me.fraStep1.Controls.Add(Me.Label43)
        Me.fraStep1.Controls.Add(Me.Label46)
        Me.fraStep1.Controls.Add(Me.Label48)
        Me.fraStep1.Controls.Add(Me.Label49)
        Me.fraStep1.Controls.Add(Me.lblSupportStep1)
        Me.fraStep1.AutoScroll = True
        Me.fraStep1.BackColor = System.Drawing.Color.White
        Me.fraStep1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraStep1.Location = New System.Drawing.Point(3, 3)
        Me.fraStep1.Name = "fraStep1"
        Me.fraStep1.Size = New System.Drawing.Size(590, 446)
        Me.fraStep1.TabIndex = 0
        '
        'tabTutorial_TabPage1
        '
        Me.tabTutorial_TabPage1.Controls.Add(Me.fraStep1)
        Me.tabTutorial_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.tabTutorial_TabPage1.Name = "tabTutorial_TabPage1"
        Me.tabTutorial_TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTutorial_TabPage1.Size = New System.Drawing.Size(596, 452)
        Me.tabTutorial_TabPage1.TabIndex = 1
        Me.tabTutorial_TabPage1.Text = "Step 1: Payers"
        Me.tabTutorial_TabPage1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(10, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(560, 24)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Step 2: Add your recipients"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(10, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 18)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "1."
        '
        'msg2_1
        '
        Me.msg2_1.BackColor = System.Drawing.Color.White
        Me.msg2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msg2_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msg2_1.Location = New System.Drawing.Point(45, 44)
        Me.msg2_1.Name = "msg2_1"
        Me.msg2_1.ReadOnly = True
        Me.msg2_1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msg2_1.Size = New System.Drawing.Size(525, 34)
        Me.msg2_1.TabIndex = 2
        Me.msg2_1.TabStop = False
        Me.msg2_1.Text = ""
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(10, 83)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 18)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "2."
        '
        'msg2_2
        '
        Me.msg2_2.BackColor = System.Drawing.Color.White
        Me.msg2_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msg2_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msg2_2.Location = New System.Drawing.Point(45, 82)
        Me.msg2_2.Name = "msg2_2"
        Me.msg2_2.ReadOnly = True
        Me.msg2_2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msg2_2.Size = New System.Drawing.Size(525, 34)
        Me.msg2_2.TabIndex = 4
        Me.msg2_2.TabStop = False
        Me.msg2_2.Text = ""
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(10, 121)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 18)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "3."
        '
        'msg2_3
        '
        Me.msg2_3.BackColor = System.Drawing.Color.White
        Me.msg2_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msg2_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msg2_3.Location = New System.Drawing.Point(45, 120)
        Me.msg2_3.Name = "msg2_3"
        Me.msg2_3.ReadOnly = True
        Me.msg2_3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msg2_3.Size = New System.Drawing.Size(525, 34)
        Me.msg2_3.TabIndex = 6
        Me.msg2_3.TabStop = False
        Me.msg2_3.Text = ""
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(10, 158)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 18)
        Me.Label31.TabIndex = 7
        Me.Label31.Text = "Tip:"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(85, 158)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(485, 18)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "A recipient is the person or business that receives the form."
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label36.Location = New System.Drawing.Point(10, 180)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(330, 18)
        Me.Label36.TabIndex = 9
        Me.Label36.Text = "Step-by-step guide:"
        '
        'lblEmployee
        '
        Me.lblEmployee.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEmployee.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee.ForeColor = System.Drawing.Color.Blue
        Me.lblEmployee.Location = New System.Drawing.Point(345, 180)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(225, 18)
        Me.lblEmployee.TabIndex = 10
        Me.lblEmployee.Text = "How to create a recipient"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label34.Location = New System.Drawing.Point(10, 202)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(560, 18)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "Questions?"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label50.Location = New System.Drawing.Point(10, 224)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(330, 18)
        Me.Label50.TabIndex = 12
        Me.Label50.Text = "See the answers to common questions on our"
        '
        'lblSupportStep2
        '
        Me.lblSupportStep2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSupportStep2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupportStep2.ForeColor = System.Drawing.Color.Blue
        Me.lblSupportStep2.Location = New System.Drawing.Point(345, 224)
        Me.lblSupportStep2.Name = "lblSupportStep2"
        Me.lblSupportStep2.Size = New System.Drawing.Size(225, 18)
        Me.lblSupportStep2.TabIndex = 13
        Me.lblSupportStep2.Text = "support site"
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(10, 246)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(70, 18)
        Me.Label53.TabIndex = 14
        Me.Label53.Text = "Next:"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label54.Location = New System.Drawing.Point(85, 246)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(485, 18)
        Me.Label54.TabIndex = 15
        Me.Label54.Text = "create your tax forms."
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label55.Location = New System.Drawing.Point(10, 268)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(560, 18)
        Me.Label55.TabIndex = 16
        Me.Label55.Text = "Click Next to continue."
        '
        'fraStep2
        '
        Me.fraStep2.Controls.Add(Me.Label12)
        Me.fraStep2.Controls.Add(Me.Label13)
        Me.fraStep2.Controls.Add(Me.msg2_1)
        Me.fraStep2.Controls.Add(Me.Label26)
        Me.fraStep2.Controls.Add(Me.msg2_2)
        Me.fraStep2.Controls.Add(Me.Label29)
        Me.fraStep2.Controls.Add(Me.msg2_3)
        Me.fraStep2.Controls.Add(Me.Label31)
        Me.fraStep2.Controls.Add(Me.Label32)
        Me.fraStep2.Controls.Add(Me.Label36)
        Me.fraStep2.Controls.Add(Me.lblEmployee)
        Me.fraStep2.Controls.Add(Me.Label34)
        Me.fraStep2.Controls.Add(Me.Label50)
        Me.fraStep2.Controls.Add(Me.lblSupportStep2)
        Me.fraStep2.Controls.Add(Me.Label53)
        Me.fraStep2.Controls.Add(Me.Label54)
        Me.fraStep2.Controls.Add(Me.Label55)
        Me.fraStep2.AutoScroll = True
        Me.fraStep2.BackColor = System.Drawing.Color.White
        Me.fraStep2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraStep2.Location = New System.Drawing.Point(3, 3)
        Me.fraStep2.Name = "fraStep2"
        Me.fraStep2.Size = New System.Drawing.Size(590, 446)
        Me.fraStep2.TabIndex = 0
        '
        'tabTutorial_TabPage2
        '
        Me.tabTutorial_TabPage2.Controls.Add(Me.fraStep2)
        Me.tabTutorial_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.tabTutorial_TabPage2.Name = "tabTutorial_TabPage2"
        Me.tabTutorial_TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTutorial_TabPage2.Size = New System.Drawing.Size(596, 452)
        Me.tabTutorial_TabPage2.TabIndex = 2
        Me.tabTutorial_TabPage2.Text = "Step 2: Recipients"
        Me.tabTutorial_TabPage2.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(10, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(560, 24)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Step 3: Create your tax forms"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(10, 45)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(30, 18)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "1."
        '
        'msg3_1
        '
        Me.msg3_1.BackColor = System.Drawing.Color.White
        Me.msg3_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msg3_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msg3_1.Location = New System.Drawing.Point(45, 44)
        Me.msg3_1.Name = "msg3_1"
        Me.msg3_1.ReadOnly = True
        Me.msg3_1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msg3_1.Size = New System.Drawing.Size(525, 34)
        Me.msg3_1.TabIndex = 2
        Me.msg3_1.TabStop = False
        Me.msg3_1.Text = ""
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(10, 83)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(30, 18)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "2."
        '
        'msg3_2
        '
        Me.msg3_2.BackColor = System.Drawing.Color.White
        Me.msg3_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msg3_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msg3_2.Location = New System.Drawing.Point(45, 82)
        Me.msg3_2.Name = "msg3_2"
        Me.msg3_2.ReadOnly = True
        Me.msg3_2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msg3_2.Size = New System.Drawing.Size(525, 34)
        Me.msg3_2.TabIndex = 4
        Me.msg3_2.TabStop = False
        Me.msg3_2.Text = ""
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(10, 121)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(30, 18)
        Me.Label38.TabIndex = 5
        Me.Label38.Text = "3."
        '
        'msg3_3
        '
        Me.msg3_3.BackColor = System.Drawing.Color.White
        Me.msg3_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msg3_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msg3_3.Location = New System.Drawing.Point(45, 120)
        Me.msg3_3.Name = "msg3_3"
        Me.msg3_3.ReadOnly = True
        Me.msg3_3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msg3_3.Size = New System.Drawing.Size(525, 34)
        Me.msg3_3.TabIndex = 6
        Me.msg3_3.TabStop = False
        Me.msg3_3.Text = ""
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(10, 159)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(30, 18)
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "4."
        '
        'msg3_4
        '
        Me.msg3_4.BackColor = System.Drawing.Color.White
        Me.msg3_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msg3_4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msg3_4.Location = New System.Drawing.Point(45, 158)
        Me.msg3_4.Name = "msg3_4"
        Me.msg3_4.ReadOnly = True
        Me.msg3_4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msg3_4.Size = New System.Drawing.Size(525, 34)
        Me.msg3_4.TabIndex = 8
        Me.msg3_4.TabStop = False
        Me.msg3_4.Text = ""
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(10, 197)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(30, 18)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "5."
        '
        'msg3_5
        '
        Me.msg3_5.BackColor = System.Drawing.Color.White
        Me.msg3_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msg3_5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msg3_5.Location = New System.Drawing.Point(45, 196)
        Me.msg3_5.Name = "msg3_5"
        Me.msg3_5.ReadOnly = True
        Me.msg3_5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msg3_5.Size = New System.Drawing.Size(525, 34)
        Me.msg3_5.TabIndex = 10
        Me.msg3_5.TabStop = False
        Me.msg3_5.Text = ""
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(10, 234)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(70, 18)
        Me.Label56.TabIndex = 11
        Me.Label56.Text = "Tip:"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label57.Location = New System.Drawing.Point(85, 234)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(485, 18)
        Me.Label57.TabIndex = 12
        Me.Label57.Text = "Saved forms are kept until you print or e-file them."
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label59.Location = New System.Drawing.Point(10, 256)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(560, 18)
        Me.Label59.TabIndex = 13
        Me.Label59.Text = "Questions?"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label60.Location = New System.Drawing.Point(10, 278)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(330, 18)
        Me.Label60.TabIndex = 14
        Me.Label60.Text = "See the answers to common questions on our"
        '
        'lblSupportStep3
        '
        Me.lblSupportStep3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSupportStep3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupportStep3.ForeColor = System.Drawing.Color.Blue
        Me.lblSupportStep3.Location = New System.Drawing.Point(345, 278)
        Me.lblSupportStep3.Name = "lblSupportStep3"
        Me.lblSupportStep3.Size = New System.Drawing.Size(225, 18)
        Me.lblSupportStep3.TabIndex = 15
        Me.lblSupportStep3.Text = "support site"
        '
        'fraStep3
        '
        Me.fraStep3.Controls.Add(Me.Label15)
        Me.fraStep3.Controls.Add(Me.Label35)
        Me.fraStep3.Controls.Add(Me.msg3_1)
        Me.fraStep3.Controls.Add(Me.Label37)
        Me.fraStep3.Controls.Add(Me.msg3_2)
        Me.fraStep3.Controls.Add(Me.Label38)
        Me.fraStep3.Controls.Add(Me.msg3_3)
        Me.fraStep3.Controls.Add(Me.Label39)
        Me.fraStep3.Controls.Add(Me.msg3_4)
        Me.fraStep3.Controls.Add(Me.Label40)
        Me.fraStep3.Controls.Add(Me.msg3_5)
        Me.fraStep3.Controls.Add(Me.Label56)
        Me.fraStep3.Controls.Add(Me.Label57)
        Me.fraStep3.Controls.Add(Me.Label59)
        Me.fraStep3.Controls.Add(Me.Label60)
        Me.fraStep3.Controls.Add(Me.lblSupportStep3)
        Me.fraStep3.AutoScroll = True
        Me.fraStep3.BackColor = System.Drawing.Color.White
        Me.fraStep3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraStep3.Location = New System.Drawing.Point(3, 3)
        Me.fraStep3.Name = "fraStep3"
        Me.fraStep3.Size = New System.Drawing.Size(590, 446)
        Me.fraStep3.TabIndex = 0
        '
        'tabTutorial_TabPage3
        '
        Me.tabTutorial_TabPage3.Controls.Add(Me.fraStep3)
        Me.tabTutorial_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.tabTutorial_TabPage3.Name = "tabTutorial_TabPage3"
        Me.tabTutorial_TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTutorial_TabPage3.Size = New System.Drawing.Size(596, 452)
        Me.tabTutorial_TabPage3.TabIndex = 3
        Me.tabTutorial_TabPage3.Text = "Step 3: Forms"
        Me.tabTutorial_TabPage3.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(10, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(560, 24)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Step 4: Print your tax forms"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(10, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 18)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "1."
        '
        'msgPrint_1
        '
        Me.msgPrint_1.BackColor = System.Drawing.Color.White
        Me.msgPrint_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgPrint_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgPrint_1.Location = New System.Drawing.Point(45, 44)
        Me.msgPrint_1.Name = "msgPrint_1"
        Me.msgPrint_1.ReadOnly = True
        Me.msgPrint_1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgPrint_1.Size = New System.Drawing.Size(525, 34)
        Me.msgPrint_1.TabIndex = 2
        Me.msgPrint_1.TabStop = False
        Me.msgPrint_1.Text = ""
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(10, 83)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 18)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "2."
        '
        'msgPrint_2
        '
        Me.msgPrint_2.BackColor = System.Drawing.Color.White
        Me.msgPrint_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgPrint_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgPrint_2.Location = New System.Drawing.Point(45, 82)
        Me.msgPrint_2.Name = "msgPrint_2"
        Me.msgPrint_2.ReadOnly = True
        Me.msgPrint_2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgPrint_2.Size = New System.Drawing.Size(525, 34)
        Me.msgPrint_2.TabIndex = 4
        Me.msgPrint_2.TabStop = False
        Me.msgPrint_2.Text = ""
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(10, 121)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 18)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "3."
        '
        'msgPrint_3
        '
        Me.msgPrint_3.BackColor = System.Drawing.Color.White
        Me.msgPrint_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgPrint_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgPrint_3.Location = New System.Drawing.Point(45, 120)
        Me.msgPrint_3.Name = "msgPrint_3"
        Me.msgPrint_3.ReadOnly = True
        Me.msgPrint_3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgPrint_3.Size = New System.Drawing.Size(525, 34)
        Me.msgPrint_3.TabIndex = 6
        Me.msgPrint_3.TabStop = False
        Me.msgPrint_3.Text = ""
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(10, 159)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 18)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "4."
        '
        'msgPrint_4
        '
        Me.msgPrint_4.BackColor = System.Drawing.Color.White
        Me.msgPrint_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgPrint_4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgPrint_4.Location = New System.Drawing.Point(45, 158)
        Me.msgPrint_4.Name = "msgPrint_4"
        Me.msgPrint_4.ReadOnly = True
        Me.msgPrint_4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgPrint_4.Size = New System.Drawing.Size(525, 34)
        Me.msgPrint_4.TabIndex = 8
        Me.msgPrint_4.TabStop = False
        Me.msgPrint_4.Text = ""
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(10, 197)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 18)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "5."
        '
        'msgPrint_5
        '
        Me.msgPrint_5.BackColor = System.Drawing.Color.White
        Me.msgPrint_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgPrint_5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgPrint_5.Location = New System.Drawing.Point(45, 196)
        Me.msgPrint_5.Name = "msgPrint_5"
        Me.msgPrint_5.ReadOnly = True
        Me.msgPrint_5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgPrint_5.Size = New System.Drawing.Size(525, 34)
        Me.msgPrint_5.TabIndex = 10
        Me.msgPrint_5.TabStop = False
        Me.msgPrint_5.Text = ""
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(10, 235)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 18)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "6."
        '
        'msgPrint_6
        '
        Me.msgPrint_6.BackColor = System.Drawing.Color.White
        Me.msgPrint_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgPrint_6.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgPrint_6.Location = New System.Drawing.Point(45, 234)
        Me.msgPrint_6.Name = "msgPrint_6"
        Me.msgPrint_6.ReadOnly = True
        Me.msgPrint_6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgPrint_6.Size = New System.Drawing.Size(525, 34)
        Me.msgPrint_6.TabIndex = 12
        Me.msgPrint_6.TabStop = False
        Me.msgPrint_6.Text = ""
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(10, 273)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(30, 18)
        Me.Label51.TabIndex = 13
        Me.Label51.Text = "7."
        '
        'msgPrint_7
        '
        Me.msgPrint_7.BackColor = System.Drawing.Color.White
        Me.msgPrint_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgPrint_7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgPrint_7.Location = New System.Drawing.Point(45, 272)
        Me.msgPrint_7.Name = "msgPrint_7"
        Me.msgPrint_7.ReadOnly = True
        Me.msgPrint_7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgPrint_7.Size = New System.Drawing.Size(525, 34)
        Me.msgPrint_7.TabIndex = 14
        Me.msgPrint_7.TabStop = False
        Me.msgPrint_7.Text = ""
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(10, 311)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(30, 18)
        Me.Label58.TabIndex = 15
        Me.Label58.Text = "8."
        '
        'msgPrint_8
        '
        Me.msgPrint_8.BackColor = System.Drawing.Color.White
        Me.msgPrint_8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgPrint_8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgPrint_8.Location = New System.Drawing.Point(45, 310)
        Me.msgPrint_8.Name = "msgPrint_8"
        Me.msgPrint_8.ReadOnly = True
        Me.msgPrint_8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgPrint_8.Size = New System.Drawing.Size(525, 34)
        Me.msgPrint_8.TabIndex = 16
        Me.msgPrint_8.TabStop = False
        Me.msgPrint_8.Text = ""
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(10, 349)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(30, 18)
        Me.Label61.TabIndex = 17
        Me.Label61.Text = "9."
        '
        'msgPrint_9
        '
        Me.msgPrint_9.BackColor = System.Drawing.Color.White
        Me.msgPrint_9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgPrint_9.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgPrint_9.Location = New System.Drawing.Point(45, 348)
        Me.msgPrint_9.Name = "msgPrint_9"
        Me.msgPrint_9.ReadOnly = True
        Me.msgPrint_9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgPrint_9.Size = New System.Drawing.Size(525, 34)
        Me.msgPrint_9.TabIndex = 18
        Me.msgPrint_9.TabStop = False
        Me.msgPrint_9.Text = ""
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(10, 387)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(30, 18)
        Me.Label62.TabIndex = 19
        Me.Label62.Text = "10."
        '
        'msgPrint_10
        '
        Me.msgPrint_10.BackColor = System.Drawing.Color.White
        Me.msgPrint_10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgPrint_10.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgPrint_10.Location = New System.Drawing.Point(45, 386)
        Me.msgPrint_10.Name = "msgPrint_10"
        Me.msgPrint_10.ReadOnly = True
        Me.msgPrint_10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgPrint_10.Size = New System.Drawing.Size(525, 34)
        Me.msgPrint_10.TabIndex = 20
        Me.msgPrint_10.TabStop = False
        Me.msgPrint_10.Text = ""
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label63.Location = New System.Drawing.Point(10, 424)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(560, 18)
        Me.Label63.TabIndex = 21
        Me.Label63.Text = "Questions?"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label64.Location = New System.Drawing.Point(10, 446)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(330, 18)
        Me.Label64.TabIndex = 22
        Me.Label64.Text = "See the answers to common questions on our"
        '
        'lblSupportStep4
        '
        Me.lblSupportStep4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSupportStep4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupportStep4.ForeColor = System.Drawing.Color.Blue
        Me.lblSupportStep4.Location = New System.Drawing.Point(345, 446)
        Me.lblSupportStep4.Name = "lblSupportStep4"
        Me.lblSupportStep4.Size = New System.Drawing.Size(225, 18)
        Me.lblSupportStep4.TabIndex = 23
        Me.lblSupportStep4.Text = "support site"
        '
        'Label21
        '
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(10, 468)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(300, 18)
        Me.Label21.TabIndex = 24
        Me.Label21.Text = "or contact customer support"
        '
        'fraStep4
        '
        Me.fraStep4.Controls.Add(Me.Label16)
        Me.fraStep4.Controls.Add(Me.Label17)
        Me.fraStep4.Controls.Add(Me.msgPrint_1)
        Me.fraStep4.Controls.Add(Me.Label20)
        Me.fraStep4.Controls.Add(Me.msgPrint_2)
        Me.fraStep4.Controls.Add(Me.Label22)
        Me.fraStep4.Controls.Add(Me.msgPrint_3)
        Me.fraStep4.Controls.Add(Me.Label24)
        Me.fraStep4.Controls.Add(Me.msgPrint_4)
        Me.fraStep4.Controls.Add(Me.Label25)
        Me.fraStep4.Controls.Add(Me.msgPrint_5)
        Me.fraStep4.Controls.Add(Me.Label27)
        Me.fraStep4.Controls.Add(Me.msgPrint_6)
        Me.fraStep4.Controls.Add(Me.Label51)
        Me.fraStep4.Controls.Add(Me.msgPrint_7)
        Me.fraStep4.Controls.Add(Me.Label58)
        Me.fraStep4.Controls.Add(Me.msgPrint_8)
        Me.fraStep4.Controls.Add(Me.Label61)
        Me.fraStep4.Controls.Add(Me.msgPrint_9)
        Me.fraStep4.Controls.Add(Me.Label62)
        Me.fraStep4.Controls.Add(Me.msgPrint_10)
        Me.fraStep4.Controls.Add(Me.Label63)
        Me.fraStep4.Controls.Add(Me.Label64)
        Me.fraStep4.Controls.Add(Me.lblSupportStep4)
        Me.fraStep4.Controls.Add(Me.Label21)
        Me.fraStep4.AutoScroll = True
        Me.fraStep4.BackColor = System.Drawing.Color.White
        Me.fraStep4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fraStep4.Location = New System.Drawing.Point(3, 3)
        Me.fraStep4.Name = "fraStep4"
        Me.fraStep4.Size = New System.Drawing.Size(590, 446)
        Me.fraStep4.TabIndex = 0
        '
        'tabTutorial_TabPage4
        '
        Me.tabTutorial_TabPage4.Controls.Add(Me.fraStep4)
        Me.tabTutorial_TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.tabTutorial_TabPage4.Name = "tabTutorial_TabPage4"
        Me.tabTutorial_TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTutorial_TabPage4.Size = New System.Drawing.Size(596, 452)
        Me.tabTutorial_TabPage4.TabIndex = 4
        Me.tabTutorial_TabPage4.Text = "Step 4: Print"
        Me.tabTutorial_TabPage4.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(10, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(560, 24)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Welcome to the on-screen instructions"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label65.Location = New System.Drawing.Point(10, 44)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(560, 18)
        Me.Label65.TabIndex = 1
        Me.Label65.Text = "These pages take you through the software one step at a time."
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(10, 66)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(70, 18)
        Me.Label66.TabIndex = 2
        Me.Label66.Text = "Step 1"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label67.Location = New System.Drawing.Point(85, 66)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(485, 18)
        Me.Label67.TabIndex = 3
        Me.Label67.Text = "Add your companies."
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(10, 88)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(70, 18)
        Me.Label68.TabIndex = 4
        Me.Label68.Text = "Step 2"
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label69.Location = New System.Drawing.Point(85, 88)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(485, 18)
        Me.Label69.TabIndex = 5
        Me.Label69.Text = "Add your employees."
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(10, 110)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(70, 18)
        Me.Label70.TabIndex = 6
        Me.Label70.Text = "Step 3"
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label71.Location = New System.Drawing.Point(85, 110)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(485, 18)
        Me.Label71.TabIndex = 7
        Me.Label71.Text = "Create your ACA forms."
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(10, 132)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(70, 18)
        Me.Label72.TabIndex = 8
        Me.Label72.Text = "Step 4"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label73.Location = New System.Drawing.Point(85, 132)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(485, 18)
        Me.Label73.TabIndex = 9
        Me.Label73.Text = "Print your ACA forms."
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label74.Location = New System.Drawing.Point(10, 154)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(560, 18)
        Me.Label74.TabIndex = 10
        Me.Label74.Text = "Click Next to begin, or choose a tab above."
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label75.Location = New System.Drawing.Point(10, 176)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(560, 18)
        Me.Label75.TabIndex = 11
        Me.Label75.Text = "Need help?"
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label76.Location = New System.Drawing.Point(10, 198)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(330, 18)
        Me.Label76.TabIndex = 12
        Me.Label76.Text = "Our support site answers the most common questions:"
        '
        'lbSupportACA
        '
        Me.lbSupportACA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbSupportACA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSupportACA.ForeColor = System.Drawing.Color.Blue
        Me.lbSupportACA.Location = New System.Drawing.Point(345, 198)
        Me.lbSupportACA.Name = "lbSupportACA"
        Me.lbSupportACA.Size = New System.Drawing.Size(225, 18)
        Me.lbSupportACA.TabIndex = 13
        Me.lbSupportACA.Text = "Visit the support site"
        '
        'Label77
        '
        Me.Label77.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label77.Location = New System.Drawing.Point(10, 220)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(330, 18)
        Me.Label77.TabIndex = 14
        Me.Label77.Text = "A short video shows every step:"
        '
        'lbVideoACA
        '
        Me.lbVideoACA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbVideoACA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbVideoACA.ForeColor = System.Drawing.Color.Blue
        Me.lbVideoACA.Location = New System.Drawing.Point(345, 220)
        Me.lbVideoACA.Name = "lbVideoACA"
        Me.lbVideoACA.Size = New System.Drawing.Size(225, 18)
        Me.lbVideoACA.TabIndex = 15
        Me.lbVideoACA.Text = "Watch the how-to video"
        '
        'Label78
        '
        Me.Label78.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label78.Location = New System.Drawing.Point(10, 242)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(560, 18)
        Me.Label78.TabIndex = 16
        Me.Label78.Text = "You can open these instructions again at any time:"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label79.Location = New System.Drawing.Point(10, 264)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(560, 18)
        Me.Label79.TabIndex = 17
        Me.Label79.Text = "Help > On-Screen Instructions."
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.lbSupportACA)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Controls.Add(Me.lbVideoACA)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(590, 446)
        Me.Panel1.TabIndex = 0
        '
        'TabPageACA0
        '
        Me.TabPageACA0.Controls.Add(Me.Panel1)
        Me.TabPageACA0.Location = New System.Drawing.Point(4, 22)
        Me.TabPageACA0.Name = "TabPageACA0"
        Me.TabPageACA0.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageACA0.Size = New System.Drawing.Size(596, 452)
        Me.TabPageACA0.TabIndex = 0
        Me.TabPageACA0.Text = "Getting Started"
        Me.TabPageACA0.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(10, 10)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(560, 24)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "Step 1: Add your companies"
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(10, 45)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(30, 18)
        Me.Label82.TabIndex = 1
        Me.Label82.Text = "1."
        '
        'msgACA1_1
        '
        Me.msgACA1_1.BackColor = System.Drawing.Color.White
        Me.msgACA1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA1_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA1_1.Location = New System.Drawing.Point(45, 44)
        Me.msgACA1_1.Name = "msgACA1_1"
        Me.msgACA1_1.ReadOnly = True
        Me.msgACA1_1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA1_1.Size = New System.Drawing.Size(525, 34)
        Me.msgACA1_1.TabIndex = 2
        Me.msgACA1_1.TabStop = False
        Me.msgACA1_1.Text = ""
        '
        'Label83
        '
        Me.Label83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(10, 83)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(30, 18)
        Me.Label83.TabIndex = 3
        Me.Label83.Text = "2."
        '
        'msgACA1_2
        '
        Me.msgACA1_2.BackColor = System.Drawing.Color.White
        Me.msgACA1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA1_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA1_2.Location = New System.Drawing.Point(45, 82)
        Me.msgACA1_2.Name = "msgACA1_2"
        Me.msgACA1_2.ReadOnly = True
        Me.msgACA1_2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA1_2.Size = New System.Drawing.Size(525, 34)
        Me.msgACA1_2.TabIndex = 4
        Me.msgACA1_2.TabStop = False
        Me.msgACA1_2.Text = ""
        '
        'Label84
        '
        Me.Label84.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(10, 121)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(30, 18)
        Me.Label84.TabIndex = 5
        Me.Label84.Text = "3."
        '
        'msgACA1_3
        '
        Me.msgACA1_3.BackColor = System.Drawing.Color.White
        Me.msgACA1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA1_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA1_3.Location = New System.Drawing.Point(45, 120)
        Me.msgACA1_3.Name = "msgACA1_3"
        Me.msgACA1_3.ReadOnly = True
        Me.msgACA1_3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA1_3.Size = New System.Drawing.Size(525, 34)
        Me.msgACA1_3.TabIndex = 6
        Me.msgACA1_3.TabStop = False
        Me.msgACA1_3.Text = ""
        '
        'Label85
        '
        Me.Label85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(10, 159)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(30, 18)
        Me.Label85.TabIndex = 7
        Me.Label85.Text = "4."
        '
        'msgACA1_4
        '
        Me.msgACA1_4.BackColor = System.Drawing.Color.White
        Me.msgACA1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA1_4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA1_4.Location = New System.Drawing.Point(45, 158)
        Me.msgACA1_4.Name = "msgACA1_4"
        Me.msgACA1_4.ReadOnly = True
        Me.msgACA1_4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA1_4.Size = New System.Drawing.Size(525, 34)
        Me.msgACA1_4.TabIndex = 8
        Me.msgACA1_4.TabStop = False
        Me.msgACA1_4.Text = ""
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(10, 196)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(70, 18)
        Me.Label86.TabIndex = 9
        Me.Label86.Text = "Tip:"
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label87.Location = New System.Drawing.Point(85, 196)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(485, 18)
        Me.Label87.TabIndex = 10
        Me.Label87.Text = "A company is the employer that files the forms."
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label88.Location = New System.Drawing.Point(10, 218)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(560, 18)
        Me.Label88.TabIndex = 11
        Me.Label88.Text = "Questions?"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label89.Location = New System.Drawing.Point(10, 240)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(330, 18)
        Me.Label89.TabIndex = 12
        Me.Label89.Text = "See the answers to common questions on our"
        '
        'lbSupportACAstep1
        '
        Me.lbSupportACAstep1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbSupportACAstep1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSupportACAstep1.ForeColor = System.Drawing.Color.Blue
        Me.lbSupportACAstep1.Location = New System.Drawing.Point(345, 240)
        Me.lbSupportACAstep1.Name = "lbSupportACAstep1"
        Me.lbSupportACAstep1.Size = New System.Drawing.Size(225, 18)
        Me.lbSupportACAstep1.TabIndex = 13
        Me.lbSupportACAstep1.Text = "support site"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label81)
        Me.Panel2.Controls.Add(Me.Label82)
        Me.Panel2.Controls.Add(Me.msgACA1_1)
        Me.Panel2.Controls.Add(Me.Label83)
        Me.Panel2.Controls.Add(Me.msgACA1_2)
        Me.Panel2.Controls.Add(Me.Label84)
        Me.Panel2.Controls.Add(Me.msgACA1_3)
        Me.Panel2.Controls.Add(Me.Label85)
        Me.Panel2.Controls.Add(Me.msgACA1_4)
        Me.Panel2.Controls.Add(Me.Label86)
        Me.Panel2.Controls.Add(Me.Label87)
        Me.Panel2.Controls.Add(Me.Label88)
        Me.Panel2.Controls.Add(Me.Label89)
        Me.Panel2.Controls.Add(Me.lbSupportACAstep1)
        Me.Panel2.AutoScroll = True
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(590, 446)
        Me.Panel2.TabIndex = 0
        '
        'tabPageACA1
        '
        Me.tabPageACA1.Controls.Add(Me.Panel2)
        Me.tabPageACA1.Location = New System.Drawing.Point(4, 22)
        Me.tabPageACA1.Name = "tabPageACA1"
        Me.tabPageACA1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageACA1.Size = New System.Drawing.Size(596, 452)
        Me.tabPageACA1.TabIndex = 1
        Me.tabPageACA1.Text = "Step 1: Companies"
        Me.tabPageACA1.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(10, 10)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(560, 24)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "Step 2: Add your employees"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(10, 45)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(30, 18)
        Me.Label92.TabIndex = 1
        Me.Label92.Text = "1."
        '
        'msgACA2_1
        '
        Me.msgACA2_1.BackColor = System.Drawing.Color.White
        Me.msgACA2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA2_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA2_1.Location = New System.Drawing.Point(45, 44)
        Me.msgACA2_1.Name = "msgACA2_1"
        Me.msgACA2_1.ReadOnly = True
        Me.msgACA2_1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA2_1.Size = New System.Drawing.Size(525, 34)
        Me.msgACA2_1.TabIndex = 2
        Me.msgACA2_1.TabStop = False
        Me.msgACA2_1.Text = ""
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(10, 83)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(30, 18)
        Me.Label93.TabIndex = 3
        Me.Label93.Text = "2."
        '
        'msgACA2_2
        '
        Me.msgACA2_2.BackColor = System.Drawing.Color.White
        Me.msgACA2_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA2_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA2_2.Location = New System.Drawing.Point(45, 82)
        Me.msgACA2_2.Name = "msgACA2_2"
        Me.msgACA2_2.ReadOnly = True
        Me.msgACA2_2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA2_2.Size = New System.Drawing.Size(525, 34)
        Me.msgACA2_2.TabIndex = 4
        Me.msgACA2_2.TabStop = False
        Me.msgACA2_2.Text = ""
        '
        'Label94
        '
        Me.Label94.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(10, 121)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(30, 18)
        Me.Label94.TabIndex = 5
        Me.Label94.Text = "3."
        '
        'msgACA2_3
        '
        Me.msgACA2_3.BackColor = System.Drawing.Color.White
        Me.msgACA2_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA2_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA2_3.Location = New System.Drawing.Point(45, 120)
        Me.msgACA2_3.Name = "msgACA2_3"
        Me.msgACA2_3.ReadOnly = True
        Me.msgACA2_3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA2_3.Size = New System.Drawing.Size(525, 34)
        Me.msgACA2_3.TabIndex = 6
        Me.msgACA2_3.TabStop = False
        Me.msgACA2_3.Text = ""
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(10, 158)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(70, 18)
        Me.Label95.TabIndex = 7
        Me.Label95.Text = "Tip:"
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label98.Location = New System.Drawing.Point(85, 158)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(485, 18)
        Me.Label98.TabIndex = 8
        Me.Label98.Text = "An employee is the person who receives the form."
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label96.Location = New System.Drawing.Point(10, 180)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(330, 18)
        Me.Label96.TabIndex = 9
        Me.Label96.Text = "Step-by-step guide:"
        '
        'lbEmployeeACA
        '
        Me.lbEmployeeACA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbEmployeeACA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbEmployeeACA.ForeColor = System.Drawing.Color.Blue
        Me.lbEmployeeACA.Location = New System.Drawing.Point(345, 180)
        Me.lbEmployeeACA.Name = "lbEmployeeACA"
        Me.lbEmployeeACA.Size = New System.Drawing.Size(225, 18)
        Me.lbEmployeeACA.TabIndex = 10
        Me.lbEmployeeACA.Text = "How to create an employee"
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label99.Location = New System.Drawing.Point(10, 202)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(560, 18)
        Me.Label99.TabIndex = 11
        Me.Label99.Text = "Questions?"
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label100.Location = New System.Drawing.Point(10, 224)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(330, 18)
        Me.Label100.TabIndex = 12
        Me.Label100.Text = "See the answers to common questions on our"
        '
        'lbSupportACAstep2
        '
        Me.lbSupportACAstep2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbSupportACAstep2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSupportACAstep2.ForeColor = System.Drawing.Color.Blue
        Me.lbSupportACAstep2.Location = New System.Drawing.Point(345, 224)
        Me.lbSupportACAstep2.Name = "lbSupportACAstep2"
        Me.lbSupportACAstep2.Size = New System.Drawing.Size(225, 18)
        Me.lbSupportACAstep2.TabIndex = 13
        Me.lbSupportACAstep2.Text = "support site"
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(10, 246)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(70, 18)
        Me.Label101.TabIndex = 14
        Me.Label101.Text = "Next:"
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label102.Location = New System.Drawing.Point(85, 246)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(485, 18)
        Me.Label102.TabIndex = 15
        Me.Label102.Text = "create your ACA forms."
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label103.Location = New System.Drawing.Point(10, 268)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(560, 18)
        Me.Label103.TabIndex = 16
        Me.Label103.Text = "Click Next to continue."
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label91)
        Me.Panel3.Controls.Add(Me.Label92)
        Me.Panel3.Controls.Add(Me.msgACA2_1)
        Me.Panel3.Controls.Add(Me.Label93)
        Me.Panel3.Controls.Add(Me.msgACA2_2)
        Me.Panel3.Controls.Add(Me.Label94)
        Me.Panel3.Controls.Add(Me.msgACA2_3)
        Me.Panel3.Controls.Add(Me.Label95)
        Me.Panel3.Controls.Add(Me.Label98)
        Me.Panel3.Controls.Add(Me.Label96)
        Me.Panel3.Controls.Add(Me.lbEmployeeACA)
        Me.Panel3.Controls.Add(Me.Label99)
        Me.Panel3.Controls.Add(Me.Label100)
        Me.Panel3.Controls.Add(Me.lbSupportACAstep2)
        Me.Panel3.Controls.Add(Me.Label101)
        Me.Panel3.Controls.Add(Me.Label102)
        Me.Panel3.Controls.Add(Me.Label103)
        Me.Panel3.AutoScroll = True
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(590, 446)
        Me.Panel3.TabIndex = 0
        '
        'tabPageACA2
        '
        Me.tabPageACA2.Controls.Add(Me.Panel3)
        Me.tabPageACA2.Location = New System.Drawing.Point(4, 22)
        Me.tabPageACA2.Name = "tabPageACA2"
        Me.tabPageACA2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageACA2.Size = New System.Drawing.Size(596, 452)
        Me.tabPageACA2.TabIndex = 2
        Me.tabPageACA2.Text = "Step 2: Employees"
        Me.tabPageACA2.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(10, 10)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(560, 24)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "Step 3: Create your ACA forms"
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(10, 45)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(30, 18)
        Me.Label106.TabIndex = 1
        Me.Label106.Text = "1."
        '
        'msgACA3_1
        '
        Me.msgACA3_1.BackColor = System.Drawing.Color.White
        Me.msgACA3_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA3_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA3_1.Location = New System.Drawing.Point(45, 44)
        Me.msgACA3_1.Name = "msgACA3_1"
        Me.msgACA3_1.ReadOnly = True
        Me.msgACA3_1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA3_1.Size = New System.Drawing.Size(525, 34)
        Me.msgACA3_1.TabIndex = 2
        Me.msgACA3_1.TabStop = False
        Me.msgACA3_1.Text = ""
        '
        'Label107
        '
        Me.Label107.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(10, 83)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(30, 18)
        Me.Label107.TabIndex = 3
        Me.Label107.Text = "2."
        '
        'msgACA3_2
        '
        Me.msgACA3_2.BackColor = System.Drawing.Color.White
        Me.msgACA3_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA3_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA3_2.Location = New System.Drawing.Point(45, 82)
        Me.msgACA3_2.Name = "msgACA3_2"
        Me.msgACA3_2.ReadOnly = True
        Me.msgACA3_2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA3_2.Size = New System.Drawing.Size(525, 34)
        Me.msgACA3_2.TabIndex = 4
        Me.msgACA3_2.TabStop = False
        Me.msgACA3_2.Text = ""
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(10, 121)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(30, 18)
        Me.Label108.TabIndex = 5
        Me.Label108.Text = "3."
        '
        'msgACA3_3
        '
        Me.msgACA3_3.BackColor = System.Drawing.Color.White
        Me.msgACA3_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA3_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA3_3.Location = New System.Drawing.Point(45, 120)
        Me.msgACA3_3.Name = "msgACA3_3"
        Me.msgACA3_3.ReadOnly = True
        Me.msgACA3_3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA3_3.Size = New System.Drawing.Size(525, 34)
        Me.msgACA3_3.TabIndex = 6
        Me.msgACA3_3.TabStop = False
        Me.msgACA3_3.Text = ""
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.Location = New System.Drawing.Point(10, 159)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(30, 18)
        Me.Label109.TabIndex = 7
        Me.Label109.Text = "4."
        '
        'msgACA3_4
        '
        Me.msgACA3_4.BackColor = System.Drawing.Color.White
        Me.msgACA3_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA3_4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA3_4.Location = New System.Drawing.Point(45, 158)
        Me.msgACA3_4.Name = "msgACA3_4"
        Me.msgACA3_4.ReadOnly = True
        Me.msgACA3_4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA3_4.Size = New System.Drawing.Size(525, 34)
        Me.msgACA3_4.TabIndex = 8
        Me.msgACA3_4.TabStop = False
        Me.msgACA3_4.Text = ""
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(10, 197)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(30, 18)
        Me.Label110.TabIndex = 9
        Me.Label110.Text = "5."
        '
        'msgACA3_5
        '
        Me.msgACA3_5.BackColor = System.Drawing.Color.White
        Me.msgACA3_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA3_5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA3_5.Location = New System.Drawing.Point(45, 196)
        Me.msgACA3_5.Name = "msgACA3_5"
        Me.msgACA3_5.ReadOnly = True
        Me.msgACA3_5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA3_5.Size = New System.Drawing.Size(525, 34)
        Me.msgACA3_5.TabIndex = 10
        Me.msgACA3_5.TabStop = False
        Me.msgACA3_5.Text = ""
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(10, 234)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(70, 18)
        Me.Label111.TabIndex = 11
        Me.Label111.Text = "Tip:"
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label112.Location = New System.Drawing.Point(85, 234)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(485, 18)
        Me.Label112.TabIndex = 12
        Me.Label112.Text = "Saved forms are kept until you print or e-file them."
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label113.Location = New System.Drawing.Point(10, 256)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(560, 18)
        Me.Label113.TabIndex = 13
        Me.Label113.Text = "Questions?"
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label114.Location = New System.Drawing.Point(10, 278)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(330, 18)
        Me.Label114.TabIndex = 14
        Me.Label114.Text = "See the answers to common questions on our"
        '
        'lbSupportACAstep3
        '
        Me.lbSupportACAstep3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbSupportACAstep3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSupportACAstep3.ForeColor = System.Drawing.Color.Blue
        Me.lbSupportACAstep3.Location = New System.Drawing.Point(345, 278)
        Me.lbSupportACAstep3.Name = "lbSupportACAstep3"
        Me.lbSupportACAstep3.Size = New System.Drawing.Size(225, 18)
        Me.lbSupportACAstep3.TabIndex = 15
        Me.lbSupportACAstep3.Text = "support site"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label105)
        Me.Panel4.Controls.Add(Me.Label106)
        Me.Panel4.Controls.Add(Me.msgACA3_1)
        Me.Panel4.Controls.Add(Me.Label107)
        Me.Panel4.Controls.Add(Me.msgACA3_2)
        Me.Panel4.Controls.Add(Me.Label108)
        Me.Panel4.Controls.Add(Me.msgACA3_3)
        Me.Panel4.Controls.Add(Me.Label109)
        Me.Panel4.Controls.Add(Me.msgACA3_4)
        Me.Panel4.Controls.Add(Me.Label110)
        Me.Panel4.Controls.Add(Me.msgACA3_5)
        Me.Panel4.Controls.Add(Me.Label111)
        Me.Panel4.Controls.Add(Me.Label112)
        Me.Panel4.Controls.Add(Me.Label113)
        Me.Panel4.Controls.Add(Me.Label114)
        Me.Panel4.Controls.Add(Me.lbSupportACAstep3)
        Me.Panel4.AutoScroll = True
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(590, 446)
        Me.Panel4.TabIndex = 0
        '
        'tabPageACA3
        '
        Me.tabPageACA3.Controls.Add(Me.Panel4)
        Me.tabPageACA3.Location = New System.Drawing.Point(4, 22)
        Me.tabPageACA3.Name = "tabPageACA3"
        Me.tabPageACA3.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageACA3.Size = New System.Drawing.Size(596, 452)
        Me.tabPageACA3.TabIndex = 3
        Me.tabPageACA3.Text = "Step 3: Forms"
        Me.tabPageACA3.UseVisualStyleBackColor = True
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(10, 10)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(560, 24)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "Step 4: Print your ACA forms"
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(10, 45)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(30, 18)
        Me.Label117.TabIndex = 1
        Me.Label117.Text = "1."
        '
        'msgACA4_1
        '
        Me.msgACA4_1.BackColor = System.Drawing.Color.White
        Me.msgACA4_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA4_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA4_1.Location = New System.Drawing.Point(45, 44)
        Me.msgACA4_1.Name = "msgACA4_1"
        Me.msgACA4_1.ReadOnly = True
        Me.msgACA4_1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA4_1.Size = New System.Drawing.Size(525, 34)
        Me.msgACA4_1.TabIndex = 2
        Me.msgACA4_1.TabStop = False
        Me.msgACA4_1.Text = ""
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(10, 83)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(30, 18)
        Me.Label118.TabIndex = 3
        Me.Label118.Text = "2."
        '
        'msgACA4_2
        '
        Me.msgACA4_2.BackColor = System.Drawing.Color.White
        Me.msgACA4_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA4_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA4_2.Location = New System.Drawing.Point(45, 82)
        Me.msgACA4_2.Name = "msgACA4_2"
        Me.msgACA4_2.ReadOnly = True
        Me.msgACA4_2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA4_2.Size = New System.Drawing.Size(525, 34)
        Me.msgACA4_2.TabIndex = 4
        Me.msgACA4_2.TabStop = False
        Me.msgACA4_2.Text = ""
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(10, 121)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(30, 18)
        Me.Label119.TabIndex = 5
        Me.Label119.Text = "3."
        '
        'msgACA4_3
        '
        Me.msgACA4_3.BackColor = System.Drawing.Color.White
        Me.msgACA4_3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA4_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA4_3.Location = New System.Drawing.Point(45, 120)
        Me.msgACA4_3.Name = "msgACA4_3"
        Me.msgACA4_3.ReadOnly = True
        Me.msgACA4_3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA4_3.Size = New System.Drawing.Size(525, 34)
        Me.msgACA4_3.TabIndex = 6
        Me.msgACA4_3.TabStop = False
        Me.msgACA4_3.Text = ""
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(10, 159)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(30, 18)
        Me.Label120.TabIndex = 7
        Me.Label120.Text = "4."
        '
        'msgACA4_4
        '
        Me.msgACA4_4.BackColor = System.Drawing.Color.White
        Me.msgACA4_4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA4_4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA4_4.Location = New System.Drawing.Point(45, 158)
        Me.msgACA4_4.Name = "msgACA4_4"
        Me.msgACA4_4.ReadOnly = True
        Me.msgACA4_4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA4_4.Size = New System.Drawing.Size(525, 34)
        Me.msgACA4_4.TabIndex = 8
        Me.msgACA4_4.TabStop = False
        Me.msgACA4_4.Text = ""
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(10, 197)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(30, 18)
        Me.Label121.TabIndex = 9
        Me.Label121.Text = "5."
        '
        'msgACA4_5
        '
        Me.msgACA4_5.BackColor = System.Drawing.Color.White
        Me.msgACA4_5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA4_5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA4_5.Location = New System.Drawing.Point(45, 196)
        Me.msgACA4_5.Name = "msgACA4_5"
        Me.msgACA4_5.ReadOnly = True
        Me.msgACA4_5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA4_5.Size = New System.Drawing.Size(525, 34)
        Me.msgACA4_5.TabIndex = 10
        Me.msgACA4_5.TabStop = False
        Me.msgACA4_5.Text = ""
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(10, 235)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(30, 18)
        Me.Label122.TabIndex = 11
        Me.Label122.Text = "6."
        '
        'msgACA4_6
        '
        Me.msgACA4_6.BackColor = System.Drawing.Color.White
        Me.msgACA4_6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA4_6.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA4_6.Location = New System.Drawing.Point(45, 234)
        Me.msgACA4_6.Name = "msgACA4_6"
        Me.msgACA4_6.ReadOnly = True
        Me.msgACA4_6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA4_6.Size = New System.Drawing.Size(525, 34)
        Me.msgACA4_6.TabIndex = 12
        Me.msgACA4_6.TabStop = False
        Me.msgACA4_6.Text = ""
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(10, 273)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(30, 18)
        Me.Label123.TabIndex = 13
        Me.Label123.Text = "7."
        '
        'msgACA4_7
        '
        Me.msgACA4_7.BackColor = System.Drawing.Color.White
        Me.msgACA4_7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.msgACA4_7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.msgACA4_7.Location = New System.Drawing.Point(45, 272)
        Me.msgACA4_7.Name = "msgACA4_7"
        Me.msgACA4_7.ReadOnly = True
        Me.msgACA4_7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.msgACA4_7.Size = New System.Drawing.Size(525, 34)
        Me.msgACA4_7.TabIndex = 14
        Me.msgACA4_7.TabStop = False
        Me.msgACA4_7.Text = ""
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(10, 310)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(70, 18)
        Me.Label126.TabIndex = 15
        Me.Label126.Text = "Tip:"
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label127.Location = New System.Drawing.Point(85, 310)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(485, 18)
        Me.Label127.TabIndex = 16
        Me.Label127.Text = "Print a test page on plain paper before printing on forms."
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label124.Location = New System.Drawing.Point(10, 332)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(560, 18)
        Me.Label124.TabIndex = 17
        Me.Label124.Text = "Questions?"
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label125.Location = New System.Drawing.Point(10, 354)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(330, 18)
        Me.Label125.TabIndex = 18
        Me.Label125.Text = "See the answers to common questions on our"
        '
        'lbSupportACAstep4
        '
        Me.lbSupportACAstep4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbSupportACAstep4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbSupportACAstep4.ForeColor = System.Drawing.Color.Blue
        Me.lbSupportACAstep4.Location = New System.Drawing.Point(345, 354)
        Me.lbSupportACAstep4.Name = "lbSupportACAstep4"
        Me.lbSupportACAstep4.Size = New System.Drawing.Size(225, 18)
        Me.lbSupportACAstep4.TabIndex = 19
        Me.lbSupportACAstep4.Text = "support site"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label116)
        Me.Panel5.Controls.Add(Me.Label117)
        Me.Panel5.Controls.Add(Me.msgACA4_1)
        Me.Panel5.Controls.Add(Me.Label118)
        Me.Panel5.Controls.Add(Me.msgACA4_2)
        Me.Panel5.Controls.Add(Me.Label119)
        Me.Panel5.Controls.Add(Me.msgACA4_3)
        Me.Panel5.Controls.Add(Me.Label120)
        Me.Panel5.Controls.Add(Me.msgACA4_4)
        Me.Panel5.Controls.Add(Me.Label121)
        Me.Panel5.Controls.Add(Me.msgACA4_5)
        Me.Panel5.Controls.Add(Me.Label122)
        Me.Panel5.Controls.Add(Me.msgACA4_6)
        Me.Panel5.Controls.Add(Me.Label123)
        Me.Panel5.Controls.Add(Me.msgACA4_7)
        Me.Panel5.Controls.Add(Me.Label126)
        Me.Panel5.Controls.Add(Me.Label127)
        Me.Panel5.Controls.Add(Me.Label124)
        Me.Panel5.Controls.Add(Me.Label125)
        Me.Panel5.Controls.Add(Me.lbSupportACAstep4)
        Me.Panel5.AutoScroll = True
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(590, 446)
        Me.Panel5.TabIndex = 0
        '
        'tabPageACA4
        '
        Me.tabPageACA4.Controls.Add(Me.Panel5)
        Me.tabPageACA4.Location = New System.Drawing.Point(4, 22)
        Me.tabPageACA4.Name = "tabPageACA4"
        Me.tabPageACA4.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageACA4.Size = New System.Drawing.Size(596, 452)
        Me.tabPageACA4.TabIndex = 4
        Me.tabPageACA4.Text = "Step 4: Print"
        Me.tabPageACA4.UseVisualStyleBackColor = True
        '
        'tabTutorial
        '
        Me.tabTutorial.Controls.Add(Me.tabTutorial_TabPage0)
        Me.tabTutorial.Controls.Add(Me.tabTutorial_TabPage1)
        Me.tabTutorial.Controls.Add(Me.tabTutorial_TabPage2)
        Me.tabTutorial.Controls.Add(Me.tabTutorial_TabPage3)
        Me.tabTutorial.Controls.Add(Me.tabTutorial_TabPage4)
        Me.tabTutorial.Location = New System.Drawing.Point(8, 8)
        Me.tabTutorial.Name = "tabTutorial"
        Me.tabTutorial.SelectedIndex = 0
        Me.tabTutorial.Size = New System.Drawing.Size(604, 478)
        Me.tabTutorial.TabIndex = 0
        '
        'TabACAguide
        '
        Me.TabACAguide.Controls.Add(Me.TabPageACA0)
        Me.TabACAguide.Controls.Add(Me.tabPageACA1)
        Me.TabACAguide.Controls.Add(Me.tabPageACA2)
        Me.TabACAguide.Controls.Add(Me.tabPageACA3)
        Me.TabACAguide.Controls.Add(Me.tabPageACA4)
        Me.TabACAguide.Location = New System.Drawing.Point(8, 8)
        Me.TabACAguide.Name = "TabACAguide"
        Me.TabACAguide.SelectedIndex = 0
        Me.TabACAguide.Size = New System.Drawing.Size(604, 478)
        Me.TabACAguide.TabIndex = 1
        Me.TabACAguide.Visible = False
        '
        'chkDoNotShow
        '
        Me.chkDoNotShow.Location = New System.Drawing.Point(12, 498)
        Me.chkDoNotShow.Name = "chkDoNotShow"
        Me.chkDoNotShow.Size = New System.Drawing.Size(300, 20)
        Me.chkDoNotShow.TabIndex = 2
        Me.chkDoNotShow.Text = "Do not show these instructions again"
        Me.chkDoNotShow.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(436, 494)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(86, 26)
        Me.cmdNext.TabIndex = 3
        Me.cmdNext.Text = "Next >"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(526, 494)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(86, 26)
        Me.cmdClose.TabIndex = 4
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'TutorialOnScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 530)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.chkDoNotShow)
        Me.Controls.Add(Me.TabACAguide)
        Me.Controls.Add(Me.tabTutorial)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TutorialOnScreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "On-Screen Instructions"
        Me.TopMost = True
        Me.fraGuide.ResumeLayout(False)
        Me.tabTutorial_TabPage0.ResumeLayout(False)
        Me.tabTutorial.ResumeLayout(False)
        Me.fraStep1.ResumeLayout(False)
        Me.tabTutorial_TabPage1.ResumeLayout(False)
        Me.fraStep2.ResumeLayout(False)
        Me.tabTutorial_TabPage2.ResumeLayout(False)
        Me.fraStep3.ResumeLayout(False)
        Me.tabTutorial_TabPage3.ResumeLayout(False)
        Me.fraStep4.ResumeLayout(False)
        Me.tabTutorial_TabPage4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPageACA0.ResumeLayout(False)
        Me.TabACAguide.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.tabPageACA1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.tabPageACA2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.tabPageACA3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.tabPageACA4.ResumeLayout(False)
        Me.tabTutorial.ResumeLayout(False)
        Me.TabACAguide.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents Label56 As Label
    Public WithEvents Label40 As Label
    Public WithEvents Label39 As Label
    Public WithEvents Label38 As Label
    Public WithEvents Label37 As Label
    Public WithEvents Label35 As Label
    Public WithEvents Label15 As Label
    Public WithEvents fraStep3 As Panel
    Public WithEvents tabTutorial_TabPage3 As TabPage
    Public WithEvents msgPrint_1 As RichTextBox
    Public WithEvents msgPrint_2 As RichTextBox
    Public WithEvents msgPrint_4 As RichTextBox
    Public WithEvents msgPrint_5 As RichTextBox
    Public WithEvents msgPrint_6 As RichTextBox
    Public WithEvents msgPrint_7 As RichTextBox
    Public WithEvents msgPrint_8 As RichTextBox
    Public WithEvents msgPrint_9 As RichTextBox
    Public WithEvents msgPrint_3 As RichTextBox
    Public WithEvents msgPrint_10 As RichTextBox
    Public WithEvents lblSupportStep4 As Label
    Public WithEvents Label64 As Label
    Public WithEvents Label63 As Label
    Public WithEvents Label62 As Label
    Public WithEvents Label61 As Label
    Public WithEvents Label58 As Label
    Public WithEvents Label51 As Label
    Public WithEvents Label27 As Label
    Public WithEvents Label25 As Label
    Public WithEvents Label24 As Label
    Public WithEvents Label22 As Label
    Public WithEvents Label21 As Label
    Public WithEvents Label20 As Label
    Public WithEvents Label17 As Label
    Public WithEvents Label16 As Label
    Public WithEvents fraStep4 As Panel
    Public WithEvents tabTutorial_TabPage4 As TabPage
    Public WithEvents tabTutorial As TabControl
    Public WithEvents chkDoNotShow As CheckBox
End Class
