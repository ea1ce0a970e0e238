<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginIn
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
    Me.lblLogin = New System.Windows.Forms.Label()
    Me.Label7 = New System.Windows.Forms.Label()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.btLogIn = New System.Windows.Forms.Button()
    Me.lbForgetPass = New System.Windows.Forms.LinkLabel()
    Me.txtError = New System.Windows.Forms.Label()
    Me.txtPassword = New System.Windows.Forms.TextBox()
    Me.txtEmail = New System.Windows.Forms.TextBox()
    Me.TestBtn = New System.Windows.Forms.Button()
    Me.SuspendLayout
    '
    'lblLogin
    '
    Me.lblLogin.BackColor = System.Drawing.Color.Transparent
    Me.lblLogin.Cursor = System.Windows.Forms.Cursors.Default
    Me.lblLogin.Font = New System.Drawing.Font("Arial", 8.25!)
    Me.lblLogin.ForeColor = System.Drawing.Color.Black
    Me.lblLogin.Location = New System.Drawing.Point(8, 8)
    Me.lblLogin.Name = "lblLogin"
    Me.lblLogin.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.lblLogin.Size = New System.Drawing.Size(430, 25)
    Me.lblLogin.TabIndex = 389
    Me.lblLogin.Text = "In order to e-file you must log in to your e-file account."
    Me.lblLogin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label7
    '
    Me.Label7.BackColor = System.Drawing.Color.Transparent
    Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.Label7.ForeColor = System.Drawing.Color.Black
    Me.Label7.Location = New System.Drawing.Point(25, 45)
    Me.Label7.Name = "Label7"
    Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label7.Size = New System.Drawing.Size(49, 17)
    Me.Label7.TabIndex = 397
    Me.Label7.Text = "Email:"
    Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
    '
    'Label10
    '
    Me.Label10.BackColor = System.Drawing.Color.Transparent
    Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.Label10.ForeColor = System.Drawing.Color.Black
    Me.Label10.Location = New System.Drawing.Point(25, 69)
    Me.Label10.Name = "Label10"
    Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label10.Size = New System.Drawing.Size(78, 17)
    Me.Label10.TabIndex = 414
    Me.Label10.Text = "Password:"
    Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomLeft
    '
    'btLogIn
    '
    Me.btLogIn.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.btLogIn.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.btLogIn.Location = New System.Drawing.Point(340, 150)
    Me.btLogIn.Name = "btLogIn"
    Me.btLogIn.Size = New System.Drawing.Size(90, 27)
    Me.btLogIn.TabIndex = 1419
    Me.btLogIn.Text = "Log In"
    Me.btLogIn.UseVisualStyleBackColor = false
    '
    'lbForgetPass
    '
    Me.lbForgetPass.BackColor = System.Drawing.Color.Transparent
    Me.lbForgetPass.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.lbForgetPass.Location = New System.Drawing.Point(35, 155)
    Me.lbForgetPass.Name = "lbForgetPass"
    Me.lbForgetPass.Size = New System.Drawing.Size(110, 20)
    Me.lbForgetPass.TabIndex = 1418
    Me.lbForgetPass.TabStop = true
    Me.lbForgetPass.Text = "Forgot Password"
    '
    'txtError
    '
    Me.txtError.BackColor = System.Drawing.Color.Transparent
    Me.txtError.Cursor = System.Windows.Forms.Cursors.Default
    Me.txtError.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.txtError.ForeColor = System.Drawing.Color.Black
    Me.txtError.Location = New System.Drawing.Point(25, 96)
    Me.txtError.Name = "txtError"
    Me.txtError.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtError.Size = New System.Drawing.Size(400, 46)
    Me.txtError.TabIndex = 1420
    Me.txtError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txtPassword
    '
    Me.txtPassword.AcceptsReturn = true
    Me.txtPassword.BackColor = System.Drawing.Color.White
    Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtPassword.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtPassword.Font = New System.Drawing.Font("Arial", 9.75!)
    Me.txtPassword.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtPassword.Location = New System.Drawing.Point(110, 68)
    Me.txtPassword.MaxLength = 39
    Me.txtPassword.Name = "txtPassword"
    Me.txtPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtPassword.Size = New System.Drawing.Size(280, 15)
    Me.txtPassword.TabIndex = 1422
    Me.txtPassword.UseSystemPasswordChar = true
    '
    'txtEmail
    '
    Me.txtEmail.AcceptsReturn = true
    Me.txtEmail.BackColor = System.Drawing.Color.White
    Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtEmail.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.txtEmail.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtEmail.Location = New System.Drawing.Point(110, 44)
    Me.txtEmail.MaxLength = 50
    Me.txtEmail.Multiline = true
    Me.txtEmail.Name = "txtEmail"
    Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.txtEmail.Size = New System.Drawing.Size(280, 16)
    Me.txtEmail.TabIndex = 1421
    '
    'TestBtn
    '
    Me.TestBtn.Location = New System.Drawing.Point(240, 150)
    Me.TestBtn.Name = "TestBtn"
    Me.TestBtn.Size = New System.Drawing.Size(42, 24)
    Me.TestBtn.TabIndex = 1423
    Me.TestBtn.TabStop = false
    Me.TestBtn.Text = "Test"
    Me.TestBtn.UseVisualStyleBackColor = true
    Me.TestBtn.Visible = false
    '
    'LoginIn
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 15!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.SystemColors.Menu
    Me.ClientSize = New System.Drawing.Size(449, 191)
    Me.Controls.Add(Me.TestBtn)
    Me.Controls.Add(Me.txtPassword)
    Me.Controls.Add(Me.txtEmail)
    Me.Controls.Add(Me.txtError)
    Me.Controls.Add(Me.btLogIn)
    Me.Controls.Add(Me.lbForgetPass)
    Me.Controls.Add(Me.Label10)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.lblLogin)
    Me.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.MaximizeBox = false
    Me.MinimizeBox = false
    Me.Name = "LoginIn"
    Me.ShowIcon = false
    Me.ShowInTaskbar = false
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Log In to E-file"
    Me.ResumeLayout(false)
    Me.PerformLayout

End Sub
    Public WithEvents lblLogin As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btLogIn As System.Windows.Forms.Button
    Friend WithEvents lbForgetPass As System.Windows.Forms.LinkLabel
    Public WithEvents txtError As System.Windows.Forms.Label
    Public WithEvents txtPassword As System.Windows.Forms.TextBox
    Public WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents TestBtn As System.Windows.Forms.Button
End Class
