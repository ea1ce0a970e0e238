' The 1094-B's layout: the filer's boxes (lines 1-8) and the number of 1095-Bs transmitted (line 9).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IrsForm1094Bvb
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtContactName = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtContactPhone = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFilerAddressCity = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtFilerAddressState = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtFilerAddressZip = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtTotalFormCount = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(10, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Form 1094-B"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(160, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(380, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Transmittal of Health Coverage Information Returns"
        '
        'lblFormYear
        '
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.Location = New System.Drawing.Point(550, 12)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.Size = New System.Drawing.Size(60, 18)
        Me.lblFormYear.TabIndex = 2
        Me.lblFormYear.Text = "2019"
        '
        'chkIsCorrected
        '
        Me.chkIsCorrected.Location = New System.Drawing.Point(620, 12)
        Me.chkIsCorrected.Name = "chkIsCorrected"
        Me.chkIsCorrected.Size = New System.Drawing.Size(110, 18)
        Me.chkIsCorrected.TabIndex = 3
        Me.chkIsCorrected.Text = "CORRECTED"
        '
        'lblInstruction
        '
        Me.lblInstruction.Location = New System.Drawing.Point(740, 12)
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(250, 18)
        Me.lblInstruction.TabIndex = 4
        Me.lblInstruction.Text = "Official 1094-B IRS Instructions"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtFilerName)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtContactName)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtContactPhone)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtFilerAddressCity)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtFilerAddressState)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtFilerAddressZip)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtTotalFormCount)
        Me.Panel1.Location = New System.Drawing.Point(5, 40)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(985, 280)
        Me.Panel1.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(300, 14)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "1  Filer's name"
        '
        'txtFilerName
        '
        Me.txtFilerName.Location = New System.Drawing.Point(10, 26)
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.Size = New System.Drawing.Size(400, 20)
        Me.txtFilerName.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(430, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(250, 14)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "2  Employer identification number (EIN)"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(430, 26)
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(150, 20)
        Me.txtTaxpayerNo.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(300, 14)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "3  Name of person to contact"
        '
        'txtContactName
        '
        Me.txtContactName.Location = New System.Drawing.Point(10, 72)
        Me.txtContactName.MaxLength = 40
        Me.txtContactName.Name = "txtContactName"
        Me.txtContactName.Size = New System.Drawing.Size(400, 20)
        Me.txtContactName.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(430, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(250, 14)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "4  Contact telephone number"
        '
        'txtContactPhone
        '
        Me.txtContactPhone.Location = New System.Drawing.Point(430, 72)
        Me.txtContactPhone.MaxLength = 20
        Me.txtContactPhone.Name = "txtContactPhone"
        Me.txtContactPhone.Size = New System.Drawing.Size(150, 20)
        Me.txtContactPhone.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(400, 14)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "5  Street address (including room or suite no.)"
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(10, 118)
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(400, 20)
        Me.txtFilerAddressLine1.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 148)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 14)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "6  City or town"
        '
        'txtFilerAddressCity
        '
        Me.txtFilerAddressCity.Location = New System.Drawing.Point(10, 164)
        Me.txtFilerAddressCity.ReadOnly = True
        Me.txtFilerAddressCity.Name = "txtFilerAddressCity"
        Me.txtFilerAddressCity.Size = New System.Drawing.Size(200, 20)
        Me.txtFilerAddressCity.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(220, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 14)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "7  State or province"
        '
        'txtFilerAddressState
        '
        Me.txtFilerAddressState.Location = New System.Drawing.Point(220, 164)
        Me.txtFilerAddressState.ReadOnly = True
        Me.txtFilerAddressState.Name = "txtFilerAddressState"
        Me.txtFilerAddressState.Size = New System.Drawing.Size(150, 20)
        Me.txtFilerAddressState.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(380, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(260, 14)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "8  Country and ZIP or foreign postal code"
        '
        'txtFilerAddressZip
        '
        Me.txtFilerAddressZip.Location = New System.Drawing.Point(380, 164)
        Me.txtFilerAddressZip.ReadOnly = True
        Me.txtFilerAddressZip.Name = "txtFilerAddressZip"
        Me.txtFilerAddressZip.Size = New System.Drawing.Size(200, 20)
        Me.txtFilerAddressZip.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 200)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(500, 14)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "9  Total number of Forms 1095-B submitted with this transmittal"
        '
        'txtTotalFormCount
        '
        Me.txtTotalFormCount.Location = New System.Drawing.Point(10, 216)
        Me.txtTotalFormCount.ReadOnly = True
        Me.txtTotalFormCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalFormCount.Name = "txtTotalFormCount"
        Me.txtTotalFormCount.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalFormCount.TabIndex = 23
        '
        'IrsForm1094Bvb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblFormYear)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "IrsForm1094Bvb"
        Me.Size = New System.Drawing.Size(1000, 330)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblFormYear As System.Windows.Forms.Label
    Friend WithEvents chkIsCorrected As System.Windows.Forms.CheckBox
    Friend WithEvents lblInstruction As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFilerName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtTaxpayerNo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtContactName As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtContactPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtFilerAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtFilerAddressCity As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtFilerAddressState As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtFilerAddressZip As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtTotalFormCount As System.Windows.Forms.TextBox
End Class
