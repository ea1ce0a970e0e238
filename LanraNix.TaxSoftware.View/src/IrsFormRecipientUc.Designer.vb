Partial Class IrsFormRecipientUc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents lblFormName As Label
    Public WithEvents lblFormYear As Label
    Friend WithEvents chkIsVoid As CheckBox
    Friend WithEvents chkIsCorrected As CheckBox
    Public WithEvents lblPayer As Label
    Public WithEvents txtFilerName As TextBox
    Public WithEvents txtFilerAddressLine1 As TextBox
    Public WithEvents txtFilerAddressLine2 As TextBox
    Public WithEvents txtFilerAddressCityStateZip As TextBox
    Public WithEvents txtFilerPhone As TextBox
    Public WithEvents lblPayerTin As Label
    Public WithEvents txtTaxpayerNo As TextBox
    Public WithEvents lblRecipientTin As Label
    Public WithEvents txtFederalNum As TextBox
    Public WithEvents lblRecipientName As Label
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents txtRecipientNameMiddleInitial As TextBox
    Public WithEvents txtRecipientNameLast As TextBox
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents lblCompanyName As Label
    Public WithEvents txtCompanyName As TextBox
    Public WithEvents lblRecipientAddress As Label
    Public WithEvents txtRecipientAddressLine1 As TextBox
    Public WithEvents txtRecipientAddressLine2 As TextBox
    Public WithEvents txtRecipientAddressCityStateZip As TextBox
    Public WithEvents lblAccountNumber As Label
    Public WithEvents txtAccountNumber As TextBox
    Friend WithEvents pnlBoxes As Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
        Me.lblFormName = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.lblPayer = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.lblPayerTin = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.lblRecipientTin = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.lblRecipientName = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.lblCompanyName = New System.Windows.Forms.Label()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.lblRecipientAddress = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.lblAccountNumber = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.pnlBoxes = New System.Windows.Forms.Panel()
        Me.SuspendLayout()
        '
        'lblFormName
        '
        Me.lblFormName.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormName.Location = New System.Drawing.Point(8, 8)
        Me.lblFormName.Name = "lblFormName"
        Me.lblFormName.Size = New System.Drawing.Size(140, 20)
        Me.lblFormName.TabIndex = 0
        Me.lblFormName.Text = "Form"
        '
        'lblFormYear
        '
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.Location = New System.Drawing.Point(150, 8)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.Size = New System.Drawing.Size(60, 20)
        Me.lblFormYear.TabIndex = 1
        Me.lblFormYear.Text = ""
        '
        'chkIsVoid
        '
        Me.chkIsVoid.Location = New System.Drawing.Point(220, 6)
        Me.chkIsVoid.Name = "chkIsVoid"
        Me.chkIsVoid.Size = New System.Drawing.Size(65, 22)
        Me.chkIsVoid.TabIndex = 2
        Me.chkIsVoid.Text = "VOID"
        Me.chkIsVoid.UseVisualStyleBackColor = True
        '
        'chkIsCorrected
        '
        Me.chkIsCorrected.Location = New System.Drawing.Point(290, 6)
        Me.chkIsCorrected.Name = "chkIsCorrected"
        Me.chkIsCorrected.Size = New System.Drawing.Size(100, 22)
        Me.chkIsCorrected.TabIndex = 3
        Me.chkIsCorrected.Text = "CORRECTED"
        Me.chkIsCorrected.UseVisualStyleBackColor = True
        '
        'lblPayer
        '
        Me.lblPayer.Location = New System.Drawing.Point(8, 34)
        Me.lblPayer.Name = "lblPayer"
        Me.lblPayer.Size = New System.Drawing.Size(380, 28)
        Me.lblPayer.TabIndex = 4
        Me.lblPayer.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
        '
        'txtFilerName
        '
        Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerName.Location = New System.Drawing.Point(8, 64)
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Size = New System.Drawing.Size(380, 20)
        Me.txtFilerName.TabIndex = 5
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(8, 86)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(380, 20)
        Me.txtFilerAddressLine1.TabIndex = 6
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(8, 108)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(380, 20)
        Me.txtFilerAddressLine2.TabIndex = 7
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(8, 130)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(380, 20)
        Me.txtFilerAddressCityStateZip.TabIndex = 8
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFilerPhone.Location = New System.Drawing.Point(8, 152)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.Size = New System.Drawing.Size(380, 20)
        Me.txtFilerPhone.TabIndex = 9
        '
        'lblPayerTin
        '
        Me.lblPayerTin.Location = New System.Drawing.Point(8, 180)
        Me.lblPayerTin.Name = "lblPayerTin"
        Me.lblPayerTin.Size = New System.Drawing.Size(185, 16)
        Me.lblPayerTin.TabIndex = 10
        Me.lblPayerTin.Text = "PAYER'S TIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(8, 196)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(185, 20)
        Me.txtTaxpayerNo.TabIndex = 11
        '
        'lblRecipientTin
        '
        Me.lblRecipientTin.Location = New System.Drawing.Point(200, 180)
        Me.lblRecipientTin.Name = "lblRecipientTin"
        Me.lblRecipientTin.Size = New System.Drawing.Size(188, 16)
        Me.lblRecipientTin.TabIndex = 12
        Me.lblRecipientTin.Text = "RECIPIENT'S TIN"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFederalNum.Location = New System.Drawing.Point(200, 196)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Size = New System.Drawing.Size(188, 20)
        Me.txtFederalNum.TabIndex = 13
        '
        'lblRecipientName
        '
        Me.lblRecipientName.Location = New System.Drawing.Point(8, 224)
        Me.lblRecipientName.Name = "lblRecipientName"
        Me.lblRecipientName.Size = New System.Drawing.Size(380, 16)
        Me.lblRecipientName.TabIndex = 14
        Me.lblRecipientName.Text = "RECIPIENT'S name (first, middle initial, last, suffix)"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(8, 240)
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(130, 20)
        Me.txtRecipientNameFirst.TabIndex = 15
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(142, 240)
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(30, 20)
        Me.txtRecipientNameMiddleInitial.TabIndex = 16
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(176, 240)
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(150, 20)
        Me.txtRecipientNameLast.TabIndex = 17
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(330, 240)
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(58, 20)
        Me.txtRecipientNameSuffix.TabIndex = 18
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Location = New System.Drawing.Point(8, 266)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(380, 16)
        Me.lblCompanyName.TabIndex = 19
        Me.lblCompanyName.Text = "RECIPIENT'S company name"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCompanyName.Location = New System.Drawing.Point(8, 282)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.Size = New System.Drawing.Size(380, 20)
        Me.txtCompanyName.TabIndex = 20
        '
        'lblRecipientAddress
        '
        Me.lblRecipientAddress.Location = New System.Drawing.Point(8, 306)
        Me.lblRecipientAddress.Name = "lblRecipientAddress"
        Me.lblRecipientAddress.Size = New System.Drawing.Size(380, 30)
        Me.lblRecipientAddress.TabIndex = 21
        Me.lblRecipientAddress.Text = "Street address (including apt. no.); city or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(8, 338)
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(380, 20)
        Me.txtRecipientAddressLine1.TabIndex = 22
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(8, 360)
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(380, 20)
        Me.txtRecipientAddressLine2.TabIndex = 23
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(8, 382)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(380, 20)
        Me.txtRecipientAddressCityStateZip.TabIndex = 24
        '
        'lblAccountNumber
        '
        Me.lblAccountNumber.Location = New System.Drawing.Point(8, 410)
        Me.lblAccountNumber.Name = "lblAccountNumber"
        Me.lblAccountNumber.Size = New System.Drawing.Size(380, 16)
        Me.lblAccountNumber.TabIndex = 25
        Me.lblAccountNumber.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAccountNumber.Location = New System.Drawing.Point(8, 426)
        Me.txtAccountNumber.MaxLength = 20
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(380, 20)
        Me.txtAccountNumber.TabIndex = 26
        '
        'pnlBoxes
        '
        Me.pnlBoxes.AutoScroll = True
        Me.pnlBoxes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBoxes.Location = New System.Drawing.Point(400, 30)
        Me.pnlBoxes.Name = "pnlBoxes"
        Me.pnlBoxes.Size = New System.Drawing.Size(500, 520)
        Me.pnlBoxes.TabIndex = 27
        '
        'IrsFormRecipientUc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblFormName)
        Me.Controls.Add(Me.lblFormYear)
        Me.Controls.Add(Me.chkIsVoid)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.lblPayer)
        Me.Controls.Add(Me.txtFilerName)
        Me.Controls.Add(Me.txtFilerAddressLine1)
        Me.Controls.Add(Me.txtFilerAddressLine2)
        Me.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Controls.Add(Me.txtFilerPhone)
        Me.Controls.Add(Me.lblPayerTin)
        Me.Controls.Add(Me.txtTaxpayerNo)
        Me.Controls.Add(Me.lblRecipientTin)
        Me.Controls.Add(Me.txtFederalNum)
        Me.Controls.Add(Me.lblRecipientName)
        Me.Controls.Add(Me.txtRecipientNameFirst)
        Me.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Controls.Add(Me.txtRecipientNameLast)
        Me.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Controls.Add(Me.lblCompanyName)
        Me.Controls.Add(Me.txtCompanyName)
        Me.Controls.Add(Me.lblRecipientAddress)
        Me.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Controls.Add(Me.lblAccountNumber)
        Me.Controls.Add(Me.txtAccountNumber)
        Me.Controls.Add(Me.pnlBoxes)
        Me.Name = "IrsFormRecipientUc"
        Me.Size = New System.Drawing.Size(910, 560)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
