<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateAccountStep3
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblAccountMsg = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbEmail = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lbName1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbName2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbCompany = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbAddress1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbAddress2 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbCity = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbState = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbZip = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbPhone = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbPhoneExt = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbFax = New System.Windows.Forms.Label()
        Me.lbCreateAcct = New System.Windows.Forms.Label()
        Me.lblEfileCost = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(360, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Step 3 of 3: Review Your Account Information"
        '
        'lblAccountMsg
        '
        Me.lblAccountMsg.Location = New System.Drawing.Point(3, 28)
        Me.lblAccountMsg.Name = "lblAccountMsg"
        Me.lblAccountMsg.Size = New System.Drawing.Size(360, 30)
        Me.lblAccountMsg.TabIndex = 1
        Me.lblAccountMsg.Text = "Please check the information below before the account is created."
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(3, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(115, 17)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "E-mail:"
        '
        'lbEmail
        '
        Me.lbEmail.Location = New System.Drawing.Point(120, 62)
        Me.lbEmail.Name = "lbEmail"
        Me.lbEmail.Size = New System.Drawing.Size(240, 17)
        Me.lbEmail.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(3, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(115, 17)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "First Name:"
        '
        'lbName1
        '
        Me.lbName1.Location = New System.Drawing.Point(120, 80)
        Me.lbName1.Name = "lbName1"
        Me.lbName1.Size = New System.Drawing.Size(240, 17)
        Me.lbName1.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(3, 98)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(115, 17)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Last Name:"
        '
        'lbName2
        '
        Me.lbName2.Location = New System.Drawing.Point(120, 98)
        Me.lbName2.Name = "lbName2"
        Me.lbName2.Size = New System.Drawing.Size(240, 17)
        Me.lbName2.TabIndex = 7
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(3, 116)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(115, 17)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Company:"
        '
        'lbCompany
        '
        Me.lbCompany.Location = New System.Drawing.Point(120, 116)
        Me.lbCompany.Name = "lbCompany"
        Me.lbCompany.Size = New System.Drawing.Size(240, 17)
        Me.lbCompany.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(3, 134)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(115, 17)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Address Line 1:"
        '
        'lbAddress1
        '
        Me.lbAddress1.Location = New System.Drawing.Point(120, 134)
        Me.lbAddress1.Name = "lbAddress1"
        Me.lbAddress1.Size = New System.Drawing.Size(240, 17)
        Me.lbAddress1.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(3, 152)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(115, 17)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Address Line 2:"
        '
        'lbAddress2
        '
        Me.lbAddress2.Location = New System.Drawing.Point(120, 152)
        Me.lbAddress2.Name = "lbAddress2"
        Me.lbAddress2.Size = New System.Drawing.Size(240, 17)
        Me.lbAddress2.TabIndex = 13
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(3, 170)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(115, 17)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "City:"
        '
        'lbCity
        '
        Me.lbCity.Location = New System.Drawing.Point(120, 170)
        Me.lbCity.Name = "lbCity"
        Me.lbCity.Size = New System.Drawing.Size(240, 17)
        Me.lbCity.TabIndex = 15
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(3, 188)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(115, 17)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "State:"
        '
        'lbState
        '
        Me.lbState.Location = New System.Drawing.Point(120, 188)
        Me.lbState.Name = "lbState"
        Me.lbState.Size = New System.Drawing.Size(240, 17)
        Me.lbState.TabIndex = 17
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(3, 206)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(115, 17)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Zip:"
        '
        'lbZip
        '
        Me.lbZip.Location = New System.Drawing.Point(120, 206)
        Me.lbZip.Name = "lbZip"
        Me.lbZip.Size = New System.Drawing.Size(240, 17)
        Me.lbZip.TabIndex = 19
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(3, 224)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(115, 17)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "Phone:"
        '
        'lbPhone
        '
        Me.lbPhone.Location = New System.Drawing.Point(120, 224)
        Me.lbPhone.Name = "lbPhone"
        Me.lbPhone.Size = New System.Drawing.Size(240, 17)
        Me.lbPhone.TabIndex = 21
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(3, 242)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 17)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "Phone Ext:"
        '
        'lbPhoneExt
        '
        Me.lbPhoneExt.Location = New System.Drawing.Point(120, 242)
        Me.lbPhoneExt.Name = "lbPhoneExt"
        Me.lbPhoneExt.Size = New System.Drawing.Size(240, 17)
        Me.lbPhoneExt.TabIndex = 23
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(3, 260)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(115, 17)
        Me.Label21.TabIndex = 24
        Me.Label21.Text = "Fax:"
        '
        'lbFax
        '
        Me.lbFax.Location = New System.Drawing.Point(120, 260)
        Me.lbFax.Name = "lbFax"
        Me.lbFax.Size = New System.Drawing.Size(240, 17)
        Me.lbFax.TabIndex = 25
        '
        'lbCreateAcct
        '
        Me.lbCreateAcct.Location = New System.Drawing.Point(3, 282)
        Me.lbCreateAcct.Name = "lbCreateAcct"
        Me.lbCreateAcct.Size = New System.Drawing.Size(360, 30)
        Me.lbCreateAcct.TabIndex = 26
        Me.lbCreateAcct.Text = "Click Create Account to create your e-file account, or go back to change it."
        '
        'lblEfileCost
        '
        Me.lblEfileCost.Location = New System.Drawing.Point(3, 282)
        Me.lblEfileCost.Name = "lblEfileCost"
        Me.lblEfileCost.Size = New System.Drawing.Size(360, 45)
        Me.lblEfileCost.TabIndex = 27
        Me.lblEfileCost.Text = "Note:  First {0} filings are free."
        '
        'CreateAccountStep3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblEfileCost)
        Me.Controls.Add(Me.lbCreateAcct)
        Me.Controls.Add(Me.lbFax)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lbPhoneExt)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.lbPhone)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lbZip)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lbState)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lbCity)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lbAddress2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lbAddress1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.lbCompany)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbName2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbName1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lbEmail)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblAccountMsg)
        Me.Controls.Add(Me.Label6)
        Me.Name = "CreateAccountStep3"
        Me.Size = New System.Drawing.Size(369, 330)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblAccountMsg As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lbEmail As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbName1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbName2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lbCompany As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbAddress1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbAddress2 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbCity As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lbState As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbZip As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lbPhone As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lbPhoneExt As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lbFax As System.Windows.Forms.Label
    Friend WithEvents lbCreateAcct As System.Windows.Forms.Label
    Friend WithEvents lblEfileCost As System.Windows.Forms.Label
End Class
