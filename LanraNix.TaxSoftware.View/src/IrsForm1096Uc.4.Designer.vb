Partial Class IrsForm1096Uc
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.IrsFormDataW2g = New System.Windows.Forms.CheckBox()
        Me.IrsFormData1099G = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Int = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.IrsFormData1099K = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.IrsFormData1098Q = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.IrsFormData1098E = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Div = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.IrsFormData1098C = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.IrsFormData1098 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.IrsFormData1097BTC = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.IrsFormData1098t = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.IrsFormData1099c = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Cap = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.IrsFormData1099b = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.IrsFormData1099S = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Sa = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.IrsFormData5498 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.IrsFormData1099R = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.IrsFormData3921 = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.IrsFormData3922 = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtFilerEntityName1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtFaxNum = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPersonName = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtEmailAddress = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtFederal = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtTotalForm = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtSSN = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtTotalAmout = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.chkNEC = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.IrsFormData5498Esa = New System.Windows.Forms.CheckBox()
        Me.IrsFormData5498QA = New System.Windows.Forms.CheckBox()
        Me.IrsFormData5498Sa = New System.Windows.Forms.CheckBox()
        Me.IrsFormData1099QA = New System.Windows.Forms.CheckBox()
        Me.IrsFormData1099Q = New System.Windows.Forms.CheckBox()
        Me.IrsFormData1099Patr = New System.Windows.Forms.CheckBox()
        Me.IrsFormData1099Oid = New System.Windows.Forms.CheckBox()
        Me.IrsFormData1099Misc = New System.Windows.Forms.CheckBox()
        Me.IrsFormData1099Ltc = New System.Windows.Forms.CheckBox()
        Me.IrsFormData1099A = New System.Windows.Forms.CheckBox()
        Me.IrsFormData1098F = New System.Windows.Forms.CheckBox()
        Me.IrsFormData1099SB = New System.Windows.Forms.CheckBox()
        Me.IrsFormData1099LS = New System.Windows.Forms.CheckBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.Label33)
        Me.Panel41.Controls.Add(Me.lblFormYear)
        Me.Panel41.Controls.Add(Me.Label34)
        Me.Panel41.Controls.Add(Me.Label35)
        Me.Panel41.Controls.Add(Me.lblInstruction)
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Location = New System.Drawing.Point(0, 0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(760, 44)
        Me.Panel41.TabIndex = 0
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.Location = New System.Drawing.Point(190, 6)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 16)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Form 1096"
        '
        'lblFormYear
        '
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.Location = New System.Drawing.Point(292, 6)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.Size = New System.Drawing.Size(50, 16)
        Me.lblFormYear.TabIndex = 2
        Me.lblFormYear.Text = "2019"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.Location = New System.Drawing.Point(350, 6)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(250, 16)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Annual Summary and Transmittal of U.S. Information Returns"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label35.Location = New System.Drawing.Point(610, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(140, 14)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "OMB No. 1545-0108"
        '
        'lblInstruction
        '
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline)
        Me.lblInstruction.Location = New System.Drawing.Point(660, 24)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(95, 16)
        Me.lblInstruction.TabIndex = 5
        Me.lblInstruction.Text = "Instructions"
        '
        'Panel42
        '
        Me.Panel42.Controls.Add(Me.Label36)
        Me.Panel42.Controls.Add(Me.txtFilerEntityName1)
        Me.Panel42.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel42.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel42.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel42.Controls.Add(Me.txtFilerPhone)
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Location = New System.Drawing.Point(0, 44)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(380, 124)
        Me.Panel42.TabIndex = 6
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label36.Location = New System.Drawing.Point(2, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(374, 14)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "FILER'S name, street address (including room or suite number), city or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtFilerEntityName1
        '
        Me.txtFilerEntityName1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerEntityName1.ReadOnly = True
        Me.txtFilerEntityName1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerEntityName1.Location = New System.Drawing.Point(4, 18)
        Me.txtFilerEntityName1.Name = "txtFilerEntityName1"
        Me.txtFilerEntityName1.Size = New System.Drawing.Size(370, 18)
        Me.txtFilerEntityName1.TabIndex = 8
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(4, 39)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(370, 18)
        Me.txtFilerAddressLine1.TabIndex = 9
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(4, 60)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(370, 18)
        Me.txtFilerAddressLine2.TabIndex = 10
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(4, 81)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(370, 18)
        Me.txtFilerAddressCityStateZip.TabIndex = 11
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFilerPhone.Location = New System.Drawing.Point(4, 102)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.Size = New System.Drawing.Size(370, 18)
        Me.txtFilerPhone.TabIndex = 12
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.Label37)
        Me.Panel43.Controls.Add(Me.txtPersonName)
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Location = New System.Drawing.Point(380, 44)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(190, 40)
        Me.Panel43.TabIndex = 13
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label37.Location = New System.Drawing.Point(2, 2)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(184, 14)
        Me.Label37.TabIndex = 14
        Me.Label37.Text = "Name of person to contact"
        '
        'txtPersonName
        '
        Me.txtPersonName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPersonName.Location = New System.Drawing.Point(4, 18)
        Me.txtPersonName.Name = "txtPersonName"
        Me.txtPersonName.Size = New System.Drawing.Size(180, 18)
        Me.txtPersonName.TabIndex = 15
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.Label32)
        Me.Panel44.Controls.Add(Me.txtPhone)
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Location = New System.Drawing.Point(570, 44)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(190, 40)
        Me.Panel44.TabIndex = 16
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(184, 14)
        Me.Label32.TabIndex = 17
        Me.Label32.Text = "Telephone number"
        '
        'txtPhone
        '
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhone.Location = New System.Drawing.Point(4, 18)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(180, 18)
        Me.txtPhone.TabIndex = 18
        '
        'Panel45
        '
        Me.Panel45.Controls.Add(Me.Label25)
        Me.Panel45.Controls.Add(Me.txtEmailAddress)
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Location = New System.Drawing.Point(380, 84)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(190, 40)
        Me.Panel45.TabIndex = 19
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label25.Location = New System.Drawing.Point(2, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(184, 14)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "Email address"
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmailAddress.Location = New System.Drawing.Point(4, 18)
        Me.txtEmailAddress.Name = "txtEmailAddress"
        Me.txtEmailAddress.Size = New System.Drawing.Size(180, 18)
        Me.txtEmailAddress.TabIndex = 21
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.Label24)
        Me.Panel40.Controls.Add(Me.txtFaxNum)
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Location = New System.Drawing.Point(570, 84)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(190, 40)
        Me.Panel40.TabIndex = 22
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label24.Location = New System.Drawing.Point(2, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(184, 14)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "Fax number"
        '
        'txtFaxNum
        '
        Me.txtFaxNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFaxNum.Location = New System.Drawing.Point(4, 18)
        Me.txtFaxNum.Name = "txtFaxNum"
        Me.txtFaxNum.Size = New System.Drawing.Size(180, 18)
        Me.txtFaxNum.TabIndex = 24
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Label23)
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Location = New System.Drawing.Point(380, 124)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(380, 44)
        Me.Panel34.TabIndex = 25
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label23.Location = New System.Drawing.Point(2, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(374, 14)
        Me.Label23.TabIndex = 26
        Me.Label23.Text = "For Official Use Only"
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.Label43)
        Me.Panel33.Controls.Add(Me.Label41)
        Me.Panel33.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Location = New System.Drawing.Point(0, 168)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(152, 40)
        Me.Panel33.TabIndex = 27
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.Location = New System.Drawing.Point(2, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 14)
        Me.Label43.TabIndex = 28
        Me.Label43.Text = "1"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label41.Location = New System.Drawing.Point(26, 2)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(122, 14)
        Me.Label41.TabIndex = 29
        Me.Label41.Text = "Employer identification number"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(4, 18)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(142, 18)
        Me.txtTaxpayerNo.TabIndex = 30
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.Label42)
        Me.Panel32.Controls.Add(Me.Label40)
        Me.Panel32.Controls.Add(Me.txtSSN)
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Location = New System.Drawing.Point(152, 168)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(152, 40)
        Me.Panel32.TabIndex = 31
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.Location = New System.Drawing.Point(2, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 14)
        Me.Label42.TabIndex = 32
        Me.Label42.Text = "2"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label40.Location = New System.Drawing.Point(26, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(122, 14)
        Me.Label40.TabIndex = 33
        Me.Label40.Text = "Social security number"
        '
        'txtSSN
        '
        Me.txtSSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSSN.ReadOnly = True
        Me.txtSSN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtSSN.Location = New System.Drawing.Point(4, 18)
        Me.txtSSN.Name = "txtSSN"
        Me.txtSSN.Size = New System.Drawing.Size(142, 18)
        Me.txtSSN.TabIndex = 34
        '
        'Panel51
        '
        Me.Panel51.Controls.Add(Me.Label28)
        Me.Panel51.Controls.Add(Me.Label29)
        Me.Panel51.Controls.Add(Me.txtTotalForm)
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Location = New System.Drawing.Point(304, 168)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(152, 40)
        Me.Panel51.TabIndex = 35
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(2, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 14)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "3"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label29.Location = New System.Drawing.Point(26, 2)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(122, 14)
        Me.Label29.TabIndex = 37
        Me.Label29.Text = "Total number of forms"
        '
        'txtTotalForm
        '
        Me.txtTotalForm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalForm.Location = New System.Drawing.Point(4, 18)
        Me.txtTotalForm.Name = "txtTotalForm"
        Me.txtTotalForm.Size = New System.Drawing.Size(142, 18)
        Me.txtTotalForm.TabIndex = 38
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.Label30)
        Me.Panel49.Controls.Add(Me.Label31)
        Me.Panel49.Controls.Add(Me.txtFederal)
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Location = New System.Drawing.Point(456, 168)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(152, 40)
        Me.Panel49.TabIndex = 39
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(2, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 14)
        Me.Label30.TabIndex = 40
        Me.Label30.Text = "4"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label31.Location = New System.Drawing.Point(26, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(122, 14)
        Me.Label31.TabIndex = 41
        Me.Label31.Text = "Federal income tax withheld"
        '
        'txtFederal
        '
        Me.txtFederal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFederal.Location = New System.Drawing.Point(4, 18)
        Me.txtFederal.Name = "txtFederal"
        Me.txtFederal.Size = New System.Drawing.Size(142, 18)
        Me.txtFederal.TabIndex = 42
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.Label38)
        Me.Panel50.Controls.Add(Me.Label39)
        Me.Panel50.Controls.Add(Me.txtTotalAmout)
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Location = New System.Drawing.Point(608, 168)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(152, 40)
        Me.Panel50.TabIndex = 43
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.Location = New System.Drawing.Point(2, 2)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(24, 14)
        Me.Label38.TabIndex = 44
        Me.Label38.Text = "5"
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label39.Location = New System.Drawing.Point(26, 2)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(122, 14)
        Me.Label39.TabIndex = 45
        Me.Label39.Text = "Total amount reported with this Form 1096"
        '
        'txtTotalAmout
        '
        Me.txtTotalAmout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTotalAmout.Location = New System.Drawing.Point(4, 18)
        Me.txtTotalAmout.Name = "txtTotalAmout"
        Me.txtTotalAmout.Size = New System.Drawing.Size(142, 18)
        Me.txtTotalAmout.TabIndex = 46
        '
        'Panel48
        '
        Me.Panel48.Controls.Add(Me.Label44)
        Me.Panel48.Controls.Add(Me.Label45)
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Location = New System.Drawing.Point(0, 208)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(560, 24)
        Me.Panel48.TabIndex = 47
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.Location = New System.Drawing.Point(2, 2)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(24, 14)
        Me.Label44.TabIndex = 48
        Me.Label44.Text = "6"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label45.Location = New System.Drawing.Point(26, 2)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(530, 14)
        Me.Label45.TabIndex = 49
        Me.Label45.Text = "Enter an ""X"" in only one box below to indicate the type of form being filed."
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.Label46)
        Me.Panel36.Controls.Add(Me.chkNEC)
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Location = New System.Drawing.Point(560, 208)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(200, 24)
        Me.Panel36.TabIndex = 50
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.Location = New System.Drawing.Point(2, 4)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 14)
        Me.Label46.TabIndex = 51
        Me.Label46.Text = "7"
        '
        'chkNEC
        '
        Me.chkNEC.Location = New System.Drawing.Point(20, 2)
        Me.chkNEC.Name = "chkNEC"
        Me.chkNEC.Size = New System.Drawing.Size(176, 18)
        Me.chkNEC.TabIndex = 52
        Me.chkNEC.Text = "Form 1099-MISC with NEC in box 7"
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.Label47)
        Me.Panel37.Controls.Add(Me.IrsFormDataW2g)
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Location = New System.Drawing.Point(0, 232)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(69, 40)
        Me.Panel37.TabIndex = 53
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label47.Location = New System.Drawing.Point(2, 2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(64, 14)
        Me.Label47.TabIndex = 54
        Me.Label47.Text = "W-2G"
        '
        'IrsFormDataW2g
        '
        Me.IrsFormDataW2g.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormDataW2g.Name = "IrsFormDataW2g"
        Me.IrsFormDataW2g.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormDataW2g.TabIndex = 55
        Me.IrsFormDataW2g.Text = ""
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.Label48)
        Me.Panel38.Controls.Add(Me.IrsFormData1097BTC)
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Location = New System.Drawing.Point(69, 232)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(69, 40)
        Me.Panel38.TabIndex = 56
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label48.Location = New System.Drawing.Point(2, 2)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(64, 14)
        Me.Label48.TabIndex = 57
        Me.Label48.Text = "1097-BTC"
        '
        'IrsFormData1097BTC
        '
        Me.IrsFormData1097BTC.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1097BTC.Name = "IrsFormData1097BTC"
        Me.IrsFormData1097BTC.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1097BTC.TabIndex = 58
        Me.IrsFormData1097BTC.Text = ""
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.Label49)
        Me.Panel39.Controls.Add(Me.IrsFormData1098)
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Location = New System.Drawing.Point(138, 232)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(69, 40)
        Me.Panel39.TabIndex = 59
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label49.Location = New System.Drawing.Point(2, 2)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 14)
        Me.Label49.TabIndex = 60
        Me.Label49.Text = "1098"
        '
        'IrsFormData1098
        '
        Me.IrsFormData1098.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1098.Name = "IrsFormData1098"
        Me.IrsFormData1098.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1098.TabIndex = 61
        Me.IrsFormData1098.Text = ""
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.Label50)
        Me.Panel46.Controls.Add(Me.IrsFormData1098C)
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Location = New System.Drawing.Point(207, 232)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(69, 40)
        Me.Panel46.TabIndex = 62
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label50.Location = New System.Drawing.Point(2, 2)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(64, 14)
        Me.Label50.TabIndex = 63
        Me.Label50.Text = "1098-C"
        '
        'IrsFormData1098C
        '
        Me.IrsFormData1098C.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1098C.Name = "IrsFormData1098C"
        Me.IrsFormData1098C.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1098C.TabIndex = 64
        Me.IrsFormData1098C.Text = ""
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.Label51)
        Me.Panel47.Controls.Add(Me.IrsFormData1098E)
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Location = New System.Drawing.Point(276, 232)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(69, 40)
        Me.Panel47.TabIndex = 65
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label51.Location = New System.Drawing.Point(2, 2)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(64, 14)
        Me.Label51.TabIndex = 66
        Me.Label51.Text = "1098-E"
        '
        'IrsFormData1098E
        '
        Me.IrsFormData1098E.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1098E.Name = "IrsFormData1098E"
        Me.IrsFormData1098E.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1098E.TabIndex = 67
        Me.IrsFormData1098E.Text = ""
        '
        'Panel52
        '
        Me.Panel52.Controls.Add(Me.Label52)
        Me.Panel52.Controls.Add(Me.IrsFormData1098F)
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Location = New System.Drawing.Point(345, 232)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(69, 40)
        Me.Panel52.TabIndex = 68
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label52.Location = New System.Drawing.Point(2, 2)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(64, 14)
        Me.Label52.TabIndex = 69
        Me.Label52.Text = "1098-F"
        '
        'IrsFormData1098F
        '
        Me.IrsFormData1098F.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1098F.Name = "IrsFormData1098F"
        Me.IrsFormData1098F.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1098F.TabIndex = 70
        Me.IrsFormData1098F.Text = ""
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.IrsFormData1098Q)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(414, 232)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(69, 40)
        Me.Panel2.TabIndex = 71
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label27.Location = New System.Drawing.Point(2, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(64, 14)
        Me.Label27.TabIndex = 72
        Me.Label27.Text = "1098-Q"
        '
        'IrsFormData1098Q
        '
        Me.IrsFormData1098Q.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1098Q.Name = "IrsFormData1098Q"
        Me.IrsFormData1098Q.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1098Q.TabIndex = 73
        Me.IrsFormData1098Q.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.IrsFormData1098t)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(483, 232)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(69, 40)
        Me.Panel1.TabIndex = 74
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label56.Location = New System.Drawing.Point(2, 2)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(64, 14)
        Me.Label56.TabIndex = 75
        Me.Label56.Text = "1098-T"
        '
        'IrsFormData1098t
        '
        Me.IrsFormData1098t.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1098t.Name = "IrsFormData1098t"
        Me.IrsFormData1098t.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1098t.TabIndex = 76
        Me.IrsFormData1098t.Text = ""
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.IrsFormData1099A)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(552, 232)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(69, 40)
        Me.Panel3.TabIndex = 77
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label7.Location = New System.Drawing.Point(2, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 14)
        Me.Label7.TabIndex = 78
        Me.Label7.Text = "1099-A"
        '
        'IrsFormData1099A
        '
        Me.IrsFormData1099A.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099A.Name = "IrsFormData1099A"
        Me.IrsFormData1099A.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099A.TabIndex = 79
        Me.IrsFormData1099A.Text = ""
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label54)
        Me.Panel4.Controls.Add(Me.IrsFormData1099b)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(621, 232)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(69, 40)
        Me.Panel4.TabIndex = 80
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label54.Location = New System.Drawing.Point(2, 2)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(64, 14)
        Me.Label54.TabIndex = 81
        Me.Label54.Text = "1099-B"
        '
        'IrsFormData1099b
        '
        Me.IrsFormData1099b.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099b.Name = "IrsFormData1099b"
        Me.IrsFormData1099b.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099b.TabIndex = 82
        Me.IrsFormData1099b.Text = ""
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label55)
        Me.Panel6.Controls.Add(Me.IrsFormData1099c)
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(690, 232)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(69, 40)
        Me.Panel6.TabIndex = 83
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label55.Location = New System.Drawing.Point(2, 2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(64, 14)
        Me.Label55.TabIndex = 84
        Me.Label55.Text = "1099-C"
        '
        'IrsFormData1099c
        '
        Me.IrsFormData1099c.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099c.Name = "IrsFormData1099c"
        Me.IrsFormData1099c.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099c.TabIndex = 85
        Me.IrsFormData1099c.Text = ""
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label57)
        Me.Panel5.Controls.Add(Me.IrsFormData1099Cap)
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(0, 272)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(69, 40)
        Me.Panel5.TabIndex = 86
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label57.Location = New System.Drawing.Point(2, 2)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(64, 14)
        Me.Label57.TabIndex = 87
        Me.Label57.Text = "1099-CAP"
        '
        'IrsFormData1099Cap
        '
        Me.IrsFormData1099Cap.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099Cap.Name = "IrsFormData1099Cap"
        Me.IrsFormData1099Cap.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099Cap.TabIndex = 88
        Me.IrsFormData1099Cap.Text = ""
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.IrsFormData1099Div)
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(69, 272)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(69, 40)
        Me.Panel7.TabIndex = 89
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label2.Location = New System.Drawing.Point(2, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 14)
        Me.Label2.TabIndex = 90
        Me.Label2.Text = "1099-DIV"
        '
        'IrsFormData1099Div
        '
        Me.IrsFormData1099Div.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099Div.Name = "IrsFormData1099Div"
        Me.IrsFormData1099Div.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099Div.TabIndex = 91
        Me.IrsFormData1099Div.Text = ""
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Label8)
        Me.Panel17.Controls.Add(Me.IrsFormData1099G)
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(138, 272)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(69, 40)
        Me.Panel17.TabIndex = 92
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label8.Location = New System.Drawing.Point(2, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 14)
        Me.Label8.TabIndex = 93
        Me.Label8.Text = "1099-G"
        '
        'IrsFormData1099G
        '
        Me.IrsFormData1099G.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099G.Name = "IrsFormData1099G"
        Me.IrsFormData1099G.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099G.TabIndex = 94
        Me.IrsFormData1099G.Text = ""
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label3)
        Me.Panel15.Controls.Add(Me.IrsFormData1099Int)
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(207, 272)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(69, 40)
        Me.Panel15.TabIndex = 95
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label3.Location = New System.Drawing.Point(2, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 14)
        Me.Label3.TabIndex = 96
        Me.Label3.Text = "1099-INT"
        '
        'IrsFormData1099Int
        '
        Me.IrsFormData1099Int.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099Int.Name = "IrsFormData1099Int"
        Me.IrsFormData1099Int.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099Int.TabIndex = 97
        Me.IrsFormData1099Int.Text = ""
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.Label6)
        Me.Panel13.Controls.Add(Me.IrsFormData1099K)
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(276, 272)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(69, 40)
        Me.Panel13.TabIndex = 98
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label6.Location = New System.Drawing.Point(2, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 14)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "1099-K"
        '
        'IrsFormData1099K
        '
        Me.IrsFormData1099K.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099K.Name = "IrsFormData1099K"
        Me.IrsFormData1099K.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099K.TabIndex = 100
        Me.IrsFormData1099K.Text = ""
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label19)
        Me.Panel10.Controls.Add(Me.IrsFormData1099LS)
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(345, 272)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(69, 40)
        Me.Panel10.TabIndex = 101
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label19.Location = New System.Drawing.Point(2, 2)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 14)
        Me.Label19.TabIndex = 102
        Me.Label19.Text = "1099-LS"
        '
        'IrsFormData1099LS
        '
        Me.IrsFormData1099LS.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099LS.Name = "IrsFormData1099LS"
        Me.IrsFormData1099LS.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099LS.TabIndex = 103
        Me.IrsFormData1099LS.Text = ""
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label1)
        Me.Panel9.Controls.Add(Me.IrsFormData1099Ltc)
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(414, 272)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(69, 40)
        Me.Panel9.TabIndex = 104
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label1.Location = New System.Drawing.Point(2, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 14)
        Me.Label1.TabIndex = 105
        Me.Label1.Text = "1099-LTC"
        '
        'IrsFormData1099Ltc
        '
        Me.IrsFormData1099Ltc.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099Ltc.Name = "IrsFormData1099Ltc"
        Me.IrsFormData1099Ltc.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099Ltc.TabIndex = 106
        Me.IrsFormData1099Ltc.Text = ""
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label4)
        Me.Panel8.Controls.Add(Me.IrsFormData1099Misc)
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Location = New System.Drawing.Point(483, 272)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(69, 40)
        Me.Panel8.TabIndex = 107
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(2, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 14)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "1099-MISC"
        '
        'IrsFormData1099Misc
        '
        Me.IrsFormData1099Misc.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099Misc.Name = "IrsFormData1099Misc"
        Me.IrsFormData1099Misc.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099Misc.TabIndex = 109
        Me.IrsFormData1099Misc.Text = ""
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label5)
        Me.Panel16.Controls.Add(Me.IrsFormData1099Oid)
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Location = New System.Drawing.Point(552, 272)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(69, 40)
        Me.Panel16.TabIndex = 110
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label5.Location = New System.Drawing.Point(2, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 14)
        Me.Label5.TabIndex = 111
        Me.Label5.Text = "1099-OID"
        '
        'IrsFormData1099Oid
        '
        Me.IrsFormData1099Oid.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099Oid.Name = "IrsFormData1099Oid"
        Me.IrsFormData1099Oid.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099Oid.TabIndex = 112
        Me.IrsFormData1099Oid.Text = ""
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label9)
        Me.Panel14.Controls.Add(Me.IrsFormData1099Patr)
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Location = New System.Drawing.Point(621, 272)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(69, 40)
        Me.Panel14.TabIndex = 113
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label9.Location = New System.Drawing.Point(2, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 14)
        Me.Label9.TabIndex = 114
        Me.Label9.Text = "1099-PATR"
        '
        'IrsFormData1099Patr
        '
        Me.IrsFormData1099Patr.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099Patr.Name = "IrsFormData1099Patr"
        Me.IrsFormData1099Patr.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099Patr.TabIndex = 115
        Me.IrsFormData1099Patr.Text = ""
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label13)
        Me.Panel12.Controls.Add(Me.IrsFormData1099Q)
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(690, 272)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(69, 40)
        Me.Panel12.TabIndex = 116
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label13.Location = New System.Drawing.Point(2, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 14)
        Me.Label13.TabIndex = 117
        Me.Label13.Text = "1099-Q"
        '
        'IrsFormData1099Q
        '
        Me.IrsFormData1099Q.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099Q.Name = "IrsFormData1099Q"
        Me.IrsFormData1099Q.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099Q.TabIndex = 118
        Me.IrsFormData1099Q.Text = ""
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label12)
        Me.Panel11.Controls.Add(Me.IrsFormData1099QA)
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(0, 312)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(69, 40)
        Me.Panel11.TabIndex = 119
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label12.Location = New System.Drawing.Point(2, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 14)
        Me.Label12.TabIndex = 120
        Me.Label12.Text = "1099-QA"
        '
        'IrsFormData1099QA
        '
        Me.IrsFormData1099QA.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099QA.Name = "IrsFormData1099QA"
        Me.IrsFormData1099QA.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099QA.TabIndex = 121
        Me.IrsFormData1099QA.Text = ""
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Label10)
        Me.Panel22.Controls.Add(Me.IrsFormData1099R)
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Location = New System.Drawing.Point(69, 312)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(69, 40)
        Me.Panel22.TabIndex = 122
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label10.Location = New System.Drawing.Point(2, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 14)
        Me.Label10.TabIndex = 123
        Me.Label10.Text = "1099-R"
        '
        'IrsFormData1099R
        '
        Me.IrsFormData1099R.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099R.Name = "IrsFormData1099R"
        Me.IrsFormData1099R.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099R.TabIndex = 124
        Me.IrsFormData1099R.Text = ""
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.Label11)
        Me.Panel21.Controls.Add(Me.IrsFormData1099S)
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Location = New System.Drawing.Point(138, 312)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(69, 40)
        Me.Panel21.TabIndex = 125
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label11.Location = New System.Drawing.Point(2, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 14)
        Me.Label11.TabIndex = 126
        Me.Label11.Text = "1099-S"
        '
        'IrsFormData1099S
        '
        Me.IrsFormData1099S.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099S.Name = "IrsFormData1099S"
        Me.IrsFormData1099S.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099S.TabIndex = 127
        Me.IrsFormData1099S.Text = ""
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Label26)
        Me.Panel18.Controls.Add(Me.IrsFormData1099Sa)
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(207, 312)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(69, 40)
        Me.Panel18.TabIndex = 128
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label26.Location = New System.Drawing.Point(2, 2)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 14)
        Me.Label26.TabIndex = 129
        Me.Label26.Text = "1099-SA"
        '
        'IrsFormData1099Sa
        '
        Me.IrsFormData1099Sa.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099Sa.Name = "IrsFormData1099Sa"
        Me.IrsFormData1099Sa.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099Sa.TabIndex = 130
        Me.IrsFormData1099Sa.Text = ""
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label16)
        Me.Panel19.Controls.Add(Me.IrsFormData1099SB)
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Location = New System.Drawing.Point(276, 312)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(69, 40)
        Me.Panel19.TabIndex = 131
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label16.Location = New System.Drawing.Point(2, 2)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 14)
        Me.Label16.TabIndex = 132
        Me.Label16.Text = "1099-SB"
        '
        'IrsFormData1099SB
        '
        Me.IrsFormData1099SB.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData1099SB.Name = "IrsFormData1099SB"
        Me.IrsFormData1099SB.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData1099SB.TabIndex = 133
        Me.IrsFormData1099SB.Text = ""
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label15)
        Me.Panel20.Controls.Add(Me.IrsFormData3921)
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Location = New System.Drawing.Point(345, 312)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(69, 40)
        Me.Panel20.TabIndex = 134
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label15.Location = New System.Drawing.Point(2, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 14)
        Me.Label15.TabIndex = 135
        Me.Label15.Text = "3921"
        '
        'IrsFormData3921
        '
        Me.IrsFormData3921.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData3921.Name = "IrsFormData3921"
        Me.IrsFormData3921.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData3921.TabIndex = 136
        Me.IrsFormData3921.Text = ""
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.Label14)
        Me.Panel23.Controls.Add(Me.IrsFormData3922)
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Location = New System.Drawing.Point(414, 312)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(69, 40)
        Me.Panel23.TabIndex = 137
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label14.Location = New System.Drawing.Point(2, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 14)
        Me.Label14.TabIndex = 138
        Me.Label14.Text = "3922"
        '
        'IrsFormData3922
        '
        Me.IrsFormData3922.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData3922.Name = "IrsFormData3922"
        Me.IrsFormData3922.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData3922.TabIndex = 139
        Me.IrsFormData3922.Text = ""
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.Label17)
        Me.Panel24.Controls.Add(Me.IrsFormData5498)
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(483, 312)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(69, 40)
        Me.Panel24.TabIndex = 140
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label17.Location = New System.Drawing.Point(2, 2)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 14)
        Me.Label17.TabIndex = 141
        Me.Label17.Text = "5498"
        '
        'IrsFormData5498
        '
        Me.IrsFormData5498.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData5498.Name = "IrsFormData5498"
        Me.IrsFormData5498.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData5498.TabIndex = 142
        Me.IrsFormData5498.Text = ""
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.Label53)
        Me.Panel28.Controls.Add(Me.IrsFormData5498Esa)
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Location = New System.Drawing.Point(552, 312)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(69, 40)
        Me.Panel28.TabIndex = 143
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label53.Location = New System.Drawing.Point(2, 2)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(64, 14)
        Me.Label53.TabIndex = 144
        Me.Label53.Text = "5498-ESA"
        '
        'IrsFormData5498Esa
        '
        Me.IrsFormData5498Esa.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData5498Esa.Name = "IrsFormData5498Esa"
        Me.IrsFormData5498Esa.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData5498Esa.TabIndex = 145
        Me.IrsFormData5498Esa.Text = ""
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Label18)
        Me.Panel27.Controls.Add(Me.IrsFormData5498QA)
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Location = New System.Drawing.Point(621, 312)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(69, 40)
        Me.Panel27.TabIndex = 146
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label18.Location = New System.Drawing.Point(2, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 14)
        Me.Label18.TabIndex = 147
        Me.Label18.Text = "5498-QA"
        '
        'IrsFormData5498QA
        '
        Me.IrsFormData5498QA.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData5498QA.Name = "IrsFormData5498QA"
        Me.IrsFormData5498QA.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData5498QA.TabIndex = 148
        Me.IrsFormData5498QA.Text = ""
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.Label20)
        Me.Panel26.Controls.Add(Me.IrsFormData5498Sa)
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Location = New System.Drawing.Point(690, 312)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(69, 40)
        Me.Panel26.TabIndex = 149
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label20.Location = New System.Drawing.Point(2, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 14)
        Me.Label20.TabIndex = 150
        Me.Label20.Text = "5498-SA"
        '
        'IrsFormData5498Sa
        '
        Me.IrsFormData5498Sa.Location = New System.Drawing.Point(24, 18)
        Me.IrsFormData5498Sa.Name = "IrsFormData5498Sa"
        Me.IrsFormData5498Sa.Size = New System.Drawing.Size(20, 18)
        Me.IrsFormData5498Sa.TabIndex = 151
        Me.IrsFormData5498Sa.Text = ""
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Label22)
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Location = New System.Drawing.Point(0, 352)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(760, 30)
        Me.Panel25.TabIndex = 152
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label22.Location = New System.Drawing.Point(2, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(754, 14)
        Me.Label22.TabIndex = 153
        Me.Label22.Text = "Return this entire page to the Internal Revenue Service. Photocopies are not acceptable. Under penalties of perjury, I declare that I have examined this return and accompanying documents and, to the best of my knowledge and belief, they are true, correct, and complete."
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.Label21)
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Location = New System.Drawing.Point(0, 382)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(380, 30)
        Me.Panel29.TabIndex = 154
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Label21.Location = New System.Drawing.Point(2, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(374, 14)
        Me.Label21.TabIndex = 155
        Me.Label21.Text = "Signature"
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Location = New System.Drawing.Point(380, 382)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(190, 30)
        Me.Panel30.TabIndex = 156
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Location = New System.Drawing.Point(570, 382)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(190, 30)
        Me.Panel31.TabIndex = 157
        '
        'Panel53
        '
        Me.Panel53.Visible = False
        Me.Panel53.Location = New System.Drawing.Point(0, 430)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(760, 2)
        Me.Panel53.TabIndex = 158
        '
        'Panel54
        '
        Me.Panel54.Visible = False
        Me.Panel54.Location = New System.Drawing.Point(0, 430)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(760, 2)
        Me.Panel54.TabIndex = 159
        '
        'Panel55
        '
        Me.Panel55.Visible = False
        Me.Panel55.Location = New System.Drawing.Point(0, 430)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(760, 2)
        Me.Panel55.TabIndex = 160
        '
        'Panel56
        '
        Me.Panel56.Visible = False
        Me.Panel56.Location = New System.Drawing.Point(0, 430)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(760, 2)
        Me.Panel56.TabIndex = 161
        '
        'Panel57
        '
        Me.Panel57.Visible = False
        Me.Panel57.Location = New System.Drawing.Point(0, 430)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(760, 2)
        Me.Panel57.TabIndex = 162
        '
        'Panel58
        '
        Me.Panel58.Visible = False
        Me.Panel58.Location = New System.Drawing.Point(0, 430)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(760, 2)
        Me.Panel58.TabIndex = 163
        '
        'Panel59
        '
        Me.Panel59.Visible = False
        Me.Panel59.Location = New System.Drawing.Point(0, 430)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(760, 2)
        Me.Panel59.TabIndex = 164
        '
        'Panel60
        '
        Me.Panel60.Visible = False
        Me.Panel60.Location = New System.Drawing.Point(0, 430)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(760, 2)
        Me.Panel60.TabIndex = 165
        '
        'Panel35
        '
        Me.Panel35.Visible = False
        Me.Panel35.Location = New System.Drawing.Point(0, 430)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(760, 2)
        Me.Panel35.TabIndex = 166
        '
        'Panel63
        '
        Me.Panel63.Visible = False
        Me.Panel63.Location = New System.Drawing.Point(0, 430)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(760, 2)
        Me.Panel63.TabIndex = 167
        '
        'Panel64
        '
        Me.Panel64.Visible = False
        Me.Panel64.Location = New System.Drawing.Point(0, 430)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(760, 2)
        Me.Panel64.TabIndex = 168
        '
        'Panel61
        '
        Me.Panel61.Visible = False
        Me.Panel61.Location = New System.Drawing.Point(0, 430)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(760, 2)
        Me.Panel61.TabIndex = 169
        '
        'Panel62
        '
        Me.Panel62.Visible = False
        Me.Panel62.Location = New System.Drawing.Point(0, 430)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(760, 2)
        Me.Panel62.TabIndex = 170
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'IrsForm1096Uc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel41)
        Me.Controls.Add(Me.Panel42)
        Me.Controls.Add(Me.Panel43)
        Me.Controls.Add(Me.Panel44)
        Me.Controls.Add(Me.Panel45)
        Me.Controls.Add(Me.Panel40)
        Me.Controls.Add(Me.Panel34)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel51)
        Me.Controls.Add(Me.Panel49)
        Me.Controls.Add(Me.Panel50)
        Me.Controls.Add(Me.Panel48)
        Me.Controls.Add(Me.Panel36)
        Me.Controls.Add(Me.Panel37)
        Me.Controls.Add(Me.Panel38)
        Me.Controls.Add(Me.Panel39)
        Me.Controls.Add(Me.Panel46)
        Me.Controls.Add(Me.Panel47)
        Me.Controls.Add(Me.Panel52)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel53)
        Me.Controls.Add(Me.Panel54)
        Me.Controls.Add(Me.Panel55)
        Me.Controls.Add(Me.Panel56)
        Me.Controls.Add(Me.Panel57)
        Me.Controls.Add(Me.Panel58)
        Me.Controls.Add(Me.Panel59)
        Me.Controls.Add(Me.Panel60)
        Me.Controls.Add(Me.Panel35)
        Me.Controls.Add(Me.Panel63)
        Me.Controls.Add(Me.Panel64)
        Me.Controls.Add(Me.Panel61)
        Me.Controls.Add(Me.Panel62)
        Me.Name = "IrsForm1096Uc"
        Me.Size = New System.Drawing.Size(762, 448)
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
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
