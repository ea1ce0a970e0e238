<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Filer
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpPayer = New System.Windows.Forms.GroupBox()
        Me.lblPayerName = New System.Windows.Forms.Label()
        Me.txtPayerName = New System.Windows.Forms.TextBox()
        Me.lblPayerName2 = New System.Windows.Forms.Label()
        Me.txtPayerName2 = New System.Windows.Forms.TextBox()
        Me.lblContactPerson = New System.Windows.Forms.Label()
        Me.txtContactPerson = New System.Windows.Forms.TextBox()
        Me.lblKindOfPayer = New System.Windows.Forms.Label()
        Me.cboKindOfPayer = New System.Windows.Forms.ComboBox()
        Me.lblKindOfEmployer = New System.Windows.Forms.Label()
        Me.cboKindOfEmployer = New System.Windows.Forms.ComboBox()
        Me.grpRecipient = New System.Windows.Forms.GroupBox()
        Me.lblRecipientNameFirst = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.lblRecipientNameMiddle = New System.Windows.Forms.Label()
        Me.txtRecipientNameMiddle = New System.Windows.Forms.TextBox()
        Me.lblRecipientNameLast = New System.Windows.Forms.Label()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.lblRecipientNameSuffix = New System.Windows.Forms.Label()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.lblRecipientNameAlternate = New System.Windows.Forms.Label()
        Me.txtRecipientNameAlternate = New System.Windows.Forms.TextBox()
        Me.lblTaxId = New System.Windows.Forms.Label()
        Me.txtTaxId = New System.Windows.Forms.TextBox()
        Me.rdoEin = New System.Windows.Forms.RadioButton()
        Me.rdoSsn = New System.Windows.Forms.RadioButton()
        Me.lblAddressLine1 = New System.Windows.Forms.Label()
        Me.txtAddressLine1 = New System.Windows.Forms.TextBox()
        Me.lblAddressLine2 = New System.Windows.Forms.Label()
        Me.txtAddressLine2 = New System.Windows.Forms.TextBox()
        Me.lblCity = New System.Windows.Forms.Label()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.lblState = New System.Windows.Forms.Label()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.lblPostalCode = New System.Windows.Forms.Label()
        Me.txtPostalCode = New System.Windows.Forms.TextBox()
        Me.lblCountryCode = New System.Windows.Forms.Label()
        Me.txtCountryCode = New System.Windows.Forms.TextBox()
        Me.lblPhone = New System.Windows.Forms.Label()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.grpPayer.SuspendLayout()
        Me.grpRecipient.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpPayer
        '
        Me.grpPayer.Controls.Add(Me.lblPayerName)
        Me.grpPayer.Controls.Add(Me.txtPayerName)
        Me.grpPayer.Controls.Add(Me.lblPayerName2)
        Me.grpPayer.Controls.Add(Me.txtPayerName2)
        Me.grpPayer.Controls.Add(Me.lblContactPerson)
        Me.grpPayer.Controls.Add(Me.txtContactPerson)
        Me.grpPayer.Controls.Add(Me.lblKindOfPayer)
        Me.grpPayer.Controls.Add(Me.cboKindOfPayer)
        Me.grpPayer.Controls.Add(Me.lblKindOfEmployer)
        Me.grpPayer.Controls.Add(Me.cboKindOfEmployer)
        Me.grpPayer.Location = New System.Drawing.Point(12, 8)
        Me.grpPayer.Name = "grpPayer"
        Me.grpPayer.Size = New System.Drawing.Size(460, 150)
        Me.grpPayer.TabIndex = 0
        Me.grpPayer.TabStop = False
        Me.grpPayer.Text = "Payer"
        '
        'lblPayerName
        '
        Me.lblPayerName.AutoSize = True
        Me.lblPayerName.Location = New System.Drawing.Point(10, 23)
        Me.lblPayerName.Name = "lblPayerName"
        Me.lblPayerName.Size = New System.Drawing.Size(110, 13)
        Me.lblPayerName.TabIndex = 0
        Me.lblPayerName.Text = "Name"
        '
        'txtPayerName
        '
        Me.txtPayerName.Location = New System.Drawing.Point(150, 20)
        Me.txtPayerName.MaxLength = 40
        Me.txtPayerName.Name = "txtPayerName"
        Me.txtPayerName.Size = New System.Drawing.Size(295, 20)
        Me.txtPayerName.TabIndex = 1
        '
        'lblPayerName2
        '
        Me.lblPayerName2.AutoSize = True
        Me.lblPayerName2.Location = New System.Drawing.Point(10, 49)
        Me.lblPayerName2.Name = "lblPayerName2"
        Me.lblPayerName2.Size = New System.Drawing.Size(110, 13)
        Me.lblPayerName2.TabIndex = 2
        Me.lblPayerName2.Text = "Name (continued)"
        '
        'txtPayerName2
        '
        Me.txtPayerName2.Location = New System.Drawing.Point(150, 46)
        Me.txtPayerName2.MaxLength = 40
        Me.txtPayerName2.Name = "txtPayerName2"
        Me.txtPayerName2.Size = New System.Drawing.Size(295, 20)
        Me.txtPayerName2.TabIndex = 3
        '
        'lblContactPerson
        '
        Me.lblContactPerson.AutoSize = True
        Me.lblContactPerson.Location = New System.Drawing.Point(10, 75)
        Me.lblContactPerson.Name = "lblContactPerson"
        Me.lblContactPerson.Size = New System.Drawing.Size(110, 13)
        Me.lblContactPerson.TabIndex = 4
        Me.lblContactPerson.Text = "Contact person"
        '
        'txtContactPerson
        '
        Me.txtContactPerson.Location = New System.Drawing.Point(150, 72)
        Me.txtContactPerson.MaxLength = 40
        Me.txtContactPerson.Name = "txtContactPerson"
        Me.txtContactPerson.Size = New System.Drawing.Size(295, 20)
        Me.txtContactPerson.TabIndex = 5
        '
        'lblKindOfPayer
        '
        Me.lblKindOfPayer.AutoSize = True
        Me.lblKindOfPayer.Location = New System.Drawing.Point(10, 101)
        Me.lblKindOfPayer.Name = "lblKindOfPayer"
        Me.lblKindOfPayer.Size = New System.Drawing.Size(110, 13)
        Me.lblKindOfPayer.TabIndex = 6
        Me.lblKindOfPayer.Text = "Kind of payer"
        '
        'cboKindOfPayer
        '
        Me.cboKindOfPayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKindOfPayer.FormattingEnabled = True
        Me.cboKindOfPayer.Location = New System.Drawing.Point(150, 98)
        Me.cboKindOfPayer.Name = "cboKindOfPayer"
        Me.cboKindOfPayer.Size = New System.Drawing.Size(200, 21)
        Me.cboKindOfPayer.TabIndex = 7
        '
        'lblKindOfEmployer
        '
        Me.lblKindOfEmployer.AutoSize = True
        Me.lblKindOfEmployer.Location = New System.Drawing.Point(10, 127)
        Me.lblKindOfEmployer.Name = "lblKindOfEmployer"
        Me.lblKindOfEmployer.Size = New System.Drawing.Size(110, 13)
        Me.lblKindOfEmployer.TabIndex = 8
        Me.lblKindOfEmployer.Text = "Kind of employer"
        '
        'cboKindOfEmployer
        '
        Me.cboKindOfEmployer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKindOfEmployer.FormattingEnabled = True
        Me.cboKindOfEmployer.Location = New System.Drawing.Point(150, 124)
        Me.cboKindOfEmployer.Name = "cboKindOfEmployer"
        Me.cboKindOfEmployer.Size = New System.Drawing.Size(200, 21)
        Me.cboKindOfEmployer.TabIndex = 9
        '
        'grpRecipient
        '
        Me.grpRecipient.Controls.Add(Me.lblRecipientNameFirst)
        Me.grpRecipient.Controls.Add(Me.txtRecipientNameFirst)
        Me.grpRecipient.Controls.Add(Me.lblRecipientNameMiddle)
        Me.grpRecipient.Controls.Add(Me.txtRecipientNameMiddle)
        Me.grpRecipient.Controls.Add(Me.lblRecipientNameLast)
        Me.grpRecipient.Controls.Add(Me.txtRecipientNameLast)
        Me.grpRecipient.Controls.Add(Me.lblRecipientNameSuffix)
        Me.grpRecipient.Controls.Add(Me.txtRecipientNameSuffix)
        Me.grpRecipient.Controls.Add(Me.lblRecipientNameAlternate)
        Me.grpRecipient.Controls.Add(Me.txtRecipientNameAlternate)
        Me.grpRecipient.Location = New System.Drawing.Point(12, 8)
        Me.grpRecipient.Name = "grpRecipient"
        Me.grpRecipient.Size = New System.Drawing.Size(460, 150)
        Me.grpRecipient.TabIndex = 1
        Me.grpRecipient.TabStop = False
        Me.grpRecipient.Text = "Recipient"
        '
        'lblRecipientNameFirst
        '
        Me.lblRecipientNameFirst.AutoSize = True
        Me.lblRecipientNameFirst.Location = New System.Drawing.Point(10, 23)
        Me.lblRecipientNameFirst.Name = "lblRecipientNameFirst"
        Me.lblRecipientNameFirst.Size = New System.Drawing.Size(110, 13)
        Me.lblRecipientNameFirst.TabIndex = 0
        Me.lblRecipientNameFirst.Text = "First name"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(150, 20)
        Me.txtRecipientNameFirst.MaxLength = 20
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(295, 20)
        Me.txtRecipientNameFirst.TabIndex = 1
        '
        'lblRecipientNameMiddle
        '
        Me.lblRecipientNameMiddle.AutoSize = True
        Me.lblRecipientNameMiddle.Location = New System.Drawing.Point(10, 47)
        Me.lblRecipientNameMiddle.Name = "lblRecipientNameMiddle"
        Me.lblRecipientNameMiddle.Size = New System.Drawing.Size(110, 13)
        Me.lblRecipientNameMiddle.TabIndex = 2
        Me.lblRecipientNameMiddle.Text = "Middle initial"
        '
        'txtRecipientNameMiddle
        '
        Me.txtRecipientNameMiddle.Location = New System.Drawing.Point(150, 44)
        Me.txtRecipientNameMiddle.MaxLength = 20
        Me.txtRecipientNameMiddle.Name = "txtRecipientNameMiddle"
        Me.txtRecipientNameMiddle.Size = New System.Drawing.Size(295, 20)
        Me.txtRecipientNameMiddle.TabIndex = 3
        '
        'lblRecipientNameLast
        '
        Me.lblRecipientNameLast.AutoSize = True
        Me.lblRecipientNameLast.Location = New System.Drawing.Point(10, 71)
        Me.lblRecipientNameLast.Name = "lblRecipientNameLast"
        Me.lblRecipientNameLast.Size = New System.Drawing.Size(110, 13)
        Me.lblRecipientNameLast.TabIndex = 4
        Me.lblRecipientNameLast.Text = "Last name"
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(150, 68)
        Me.txtRecipientNameLast.MaxLength = 20
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(295, 20)
        Me.txtRecipientNameLast.TabIndex = 5
        '
        'lblRecipientNameSuffix
        '
        Me.lblRecipientNameSuffix.AutoSize = True
        Me.lblRecipientNameSuffix.Location = New System.Drawing.Point(10, 95)
        Me.lblRecipientNameSuffix.Name = "lblRecipientNameSuffix"
        Me.lblRecipientNameSuffix.Size = New System.Drawing.Size(110, 13)
        Me.lblRecipientNameSuffix.TabIndex = 6
        Me.lblRecipientNameSuffix.Text = "Suffix"
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(150, 92)
        Me.txtRecipientNameSuffix.MaxLength = 4
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(295, 20)
        Me.txtRecipientNameSuffix.TabIndex = 7
        '
        'lblRecipientNameAlternate
        '
        Me.lblRecipientNameAlternate.AutoSize = True
        Me.lblRecipientNameAlternate.Location = New System.Drawing.Point(10, 119)
        Me.lblRecipientNameAlternate.Name = "lblRecipientNameAlternate"
        Me.lblRecipientNameAlternate.Size = New System.Drawing.Size(110, 13)
        Me.lblRecipientNameAlternate.TabIndex = 8
        Me.lblRecipientNameAlternate.Text = "Company / alternate name"
        '
        'txtRecipientNameAlternate
        '
        Me.txtRecipientNameAlternate.Location = New System.Drawing.Point(150, 116)
        Me.txtRecipientNameAlternate.MaxLength = 40
        Me.txtRecipientNameAlternate.Name = "txtRecipientNameAlternate"
        Me.txtRecipientNameAlternate.Size = New System.Drawing.Size(295, 20)
        Me.txtRecipientNameAlternate.TabIndex = 9
        '
        'lblTaxId
        '
        Me.lblTaxId.AutoSize = True
        Me.lblTaxId.Location = New System.Drawing.Point(22, 173)
        Me.lblTaxId.Name = "lblTaxId"
        Me.lblTaxId.Size = New System.Drawing.Size(110, 13)
        Me.lblTaxId.TabIndex = 2
        Me.lblTaxId.Text = "Tax ID"
        '
        'txtTaxId
        '
        Me.txtTaxId.Location = New System.Drawing.Point(162, 170)
        Me.txtTaxId.MaxLength = 11
        Me.txtTaxId.Name = "txtTaxId"
        Me.txtTaxId.Size = New System.Drawing.Size(120, 20)
        Me.txtTaxId.TabIndex = 3
        '
        'rdoEin
        '
        Me.rdoEin.AutoSize = True
        Me.rdoEin.Checked = True
        Me.rdoEin.Location = New System.Drawing.Point(295, 171)
        Me.rdoEin.Name = "rdoEin"
        Me.rdoEin.Size = New System.Drawing.Size(44, 17)
        Me.rdoEin.TabIndex = 4
        Me.rdoEin.TabStop = True
        Me.rdoEin.Text = "EIN"
        Me.rdoEin.UseVisualStyleBackColor = True
        '
        'rdoSsn
        '
        Me.rdoSsn.AutoSize = True
        Me.rdoSsn.Location = New System.Drawing.Point(350, 171)
        Me.rdoSsn.Name = "rdoSsn"
        Me.rdoSsn.Size = New System.Drawing.Size(47, 17)
        Me.rdoSsn.TabIndex = 5
        Me.rdoSsn.Text = "SSN"
        Me.rdoSsn.UseVisualStyleBackColor = True
        '
        'lblAddressLine1
        '
        Me.lblAddressLine1.AutoSize = True
        Me.lblAddressLine1.Location = New System.Drawing.Point(22, 199)
        Me.lblAddressLine1.Name = "lblAddressLine1"
        Me.lblAddressLine1.Size = New System.Drawing.Size(110, 13)
        Me.lblAddressLine1.TabIndex = 6
        Me.lblAddressLine1.Text = "Address"
        '
        'txtAddressLine1
        '
        Me.txtAddressLine1.Location = New System.Drawing.Point(162, 196)
        Me.txtAddressLine1.MaxLength = 40
        Me.txtAddressLine1.Name = "txtAddressLine1"
        Me.txtAddressLine1.Size = New System.Drawing.Size(295, 20)
        Me.txtAddressLine1.TabIndex = 7
        '
        'lblAddressLine2
        '
        Me.lblAddressLine2.AutoSize = True
        Me.lblAddressLine2.Location = New System.Drawing.Point(22, 225)
        Me.lblAddressLine2.Name = "lblAddressLine2"
        Me.lblAddressLine2.Size = New System.Drawing.Size(110, 13)
        Me.lblAddressLine2.TabIndex = 8
        Me.lblAddressLine2.Text = "Address (continued)"
        '
        'txtAddressLine2
        '
        Me.txtAddressLine2.Location = New System.Drawing.Point(162, 222)
        Me.txtAddressLine2.MaxLength = 40
        Me.txtAddressLine2.Name = "txtAddressLine2"
        Me.txtAddressLine2.Size = New System.Drawing.Size(295, 20)
        Me.txtAddressLine2.TabIndex = 9
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.Location = New System.Drawing.Point(22, 251)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(110, 13)
        Me.lblCity.TabIndex = 10
        Me.lblCity.Text = "City"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(162, 248)
        Me.txtCity.MaxLength = 40
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(200, 20)
        Me.txtCity.TabIndex = 11
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.Location = New System.Drawing.Point(22, 277)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(110, 13)
        Me.lblState.TabIndex = 12
        Me.lblState.Text = "State / province"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(162, 274)
        Me.txtState.MaxLength = 25
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(60, 20)
        Me.txtState.TabIndex = 13
        '
        'lblPostalCode
        '
        Me.lblPostalCode.AutoSize = True
        Me.lblPostalCode.Location = New System.Drawing.Point(22, 303)
        Me.lblPostalCode.Name = "lblPostalCode"
        Me.lblPostalCode.Size = New System.Drawing.Size(110, 13)
        Me.lblPostalCode.TabIndex = 14
        Me.lblPostalCode.Text = "ZIP / postal code"
        '
        'txtPostalCode
        '
        Me.txtPostalCode.Location = New System.Drawing.Point(162, 300)
        Me.txtPostalCode.MaxLength = 15
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.Size = New System.Drawing.Size(100, 20)
        Me.txtPostalCode.TabIndex = 15
        '
        'lblCountryCode
        '
        Me.lblCountryCode.AutoSize = True
        Me.lblCountryCode.Location = New System.Drawing.Point(22, 329)
        Me.lblCountryCode.Name = "lblCountryCode"
        Me.lblCountryCode.Size = New System.Drawing.Size(110, 13)
        Me.lblCountryCode.TabIndex = 16
        Me.lblCountryCode.Text = "Country code"
        '
        'txtCountryCode
        '
        Me.txtCountryCode.Location = New System.Drawing.Point(162, 326)
        Me.txtCountryCode.MaxLength = 2
        Me.txtCountryCode.Name = "txtCountryCode"
        Me.txtCountryCode.Size = New System.Drawing.Size(40, 20)
        Me.txtCountryCode.TabIndex = 17
        '
        'lblPhone
        '
        Me.lblPhone.AutoSize = True
        Me.lblPhone.Location = New System.Drawing.Point(22, 355)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(110, 13)
        Me.lblPhone.TabIndex = 18
        Me.lblPhone.Text = "Phone"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(162, 352)
        Me.txtPhone.MaxLength = 30
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(150, 20)
        Me.txtPhone.TabIndex = 19
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.Location = New System.Drawing.Point(22, 381)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(110, 13)
        Me.lblEmail.TabIndex = 20
        Me.lblEmail.Text = "E-mail"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(162, 378)
        Me.txtEmail.MaxLength = 80
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(295, 20)
        Me.txtEmail.TabIndex = 21
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(286, 412)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(90, 25)
        Me.btnSave.TabIndex = 22
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(382, 412)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCancel.TabIndex = 23
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Filer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AcceptButton = Me.btnSave
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(484, 449)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.lblPhone)
        Me.Controls.Add(Me.txtCountryCode)
        Me.Controls.Add(Me.lblCountryCode)
        Me.Controls.Add(Me.txtPostalCode)
        Me.Controls.Add(Me.lblPostalCode)
        Me.Controls.Add(Me.txtState)
        Me.Controls.Add(Me.lblState)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.txtAddressLine2)
        Me.Controls.Add(Me.lblAddressLine2)
        Me.Controls.Add(Me.txtAddressLine1)
        Me.Controls.Add(Me.lblAddressLine1)
        Me.Controls.Add(Me.rdoSsn)
        Me.Controls.Add(Me.rdoEin)
        Me.Controls.Add(Me.txtTaxId)
        Me.Controls.Add(Me.lblTaxId)
        Me.Controls.Add(Me.grpRecipient)
        Me.Controls.Add(Me.grpPayer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Filer"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Payer"
        Me.grpPayer.ResumeLayout(False)
        Me.grpPayer.PerformLayout()
        Me.grpRecipient.ResumeLayout(False)
        Me.grpRecipient.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents grpPayer As System.Windows.Forms.GroupBox
    Friend WithEvents lblPayerName As System.Windows.Forms.Label
    Friend WithEvents txtPayerName As System.Windows.Forms.TextBox
    Friend WithEvents lblPayerName2 As System.Windows.Forms.Label
    Friend WithEvents txtPayerName2 As System.Windows.Forms.TextBox
    Friend WithEvents lblContactPerson As System.Windows.Forms.Label
    Friend WithEvents txtContactPerson As System.Windows.Forms.TextBox
    Friend WithEvents lblKindOfPayer As System.Windows.Forms.Label
    Friend WithEvents cboKindOfPayer As System.Windows.Forms.ComboBox
    Friend WithEvents lblKindOfEmployer As System.Windows.Forms.Label
    Friend WithEvents cboKindOfEmployer As System.Windows.Forms.ComboBox
    Friend WithEvents grpRecipient As System.Windows.Forms.GroupBox
    Friend WithEvents lblRecipientNameFirst As System.Windows.Forms.Label
    Friend WithEvents txtRecipientNameFirst As System.Windows.Forms.TextBox
    Friend WithEvents lblRecipientNameMiddle As System.Windows.Forms.Label
    Friend WithEvents txtRecipientNameMiddle As System.Windows.Forms.TextBox
    Friend WithEvents lblRecipientNameLast As System.Windows.Forms.Label
    Friend WithEvents txtRecipientNameLast As System.Windows.Forms.TextBox
    Friend WithEvents lblRecipientNameSuffix As System.Windows.Forms.Label
    Friend WithEvents txtRecipientNameSuffix As System.Windows.Forms.TextBox
    Friend WithEvents lblRecipientNameAlternate As System.Windows.Forms.Label
    Friend WithEvents txtRecipientNameAlternate As System.Windows.Forms.TextBox
    Friend WithEvents lblTaxId As System.Windows.Forms.Label
    Friend WithEvents txtTaxId As System.Windows.Forms.TextBox
    Friend WithEvents rdoEin As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSsn As System.Windows.Forms.RadioButton
    Friend WithEvents lblAddressLine1 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddressLine2 As System.Windows.Forms.Label
    Friend WithEvents txtAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents lblPostalCode As System.Windows.Forms.Label
    Friend WithEvents txtPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents lblCountryCode As System.Windows.Forms.Label
    Friend WithEvents txtCountryCode As System.Windows.Forms.TextBox
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
