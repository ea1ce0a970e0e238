' The W-3c's layout: the employer's boxes (a-e), its contact, and each box's totals of the W-2cs, previously reported and correct.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IrsFormW3CUc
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
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtYearCorrected = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtKindOfPayer = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtKindOfEmployer = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtW2cNum = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtContactPerson = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtPhoneNum = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtFaxNum = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtAmtWagesReported = New System.Windows.Forms.TextBox()
        Me.txtAmtWagesCorrect = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtAmtFedIncomeTWHReported = New System.Windows.Forms.TextBox()
        Me.txtAmtFedIncomeTWHCorrect = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtAmtSSWagesReported = New System.Windows.Forms.TextBox()
        Me.txtAmtSSWagesCorrect = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtAmtSSTWHReported = New System.Windows.Forms.TextBox()
        Me.txtAmtSSTWHCorrect = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtAmtMedicareWagesTipsReported = New System.Windows.Forms.TextBox()
        Me.txtAmtMedicareWagesTipsCorrect = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtAmtMedicareTWHReported = New System.Windows.Forms.TextBox()
        Me.txtAmtMedicareTWHCorrect = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtAmtSSTipsReported = New System.Windows.Forms.TextBox()
        Me.txtAmtSSTipsCorrect = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtAmtAllocatedTipsReported = New System.Windows.Forms.TextBox()
        Me.txtAmtAllocatedTipsCorrect = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtAmtDependentCareBenefitsReported = New System.Windows.Forms.TextBox()
        Me.txtAmtDependentCareBenefitsCorrect = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtAmtNonqualifiedPlansReported = New System.Windows.Forms.TextBox()
        Me.txtAmtNonqualifiedPlansCorrect = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtAmtDeferredReported = New System.Windows.Forms.TextBox()
        Me.txtAmtDeferredCorrect = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtAmtStateWagesReported = New System.Windows.Forms.TextBox()
        Me.txtAmtStateWagesCorrect = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtAmtStateTaxReported = New System.Windows.Forms.TextBox()
        Me.txtAmtStateTaxCorrect = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtAmtLocalWagesReported = New System.Windows.Forms.TextBox()
        Me.txtAmtLocalWagesCorrect = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtAmtLocalTaxReported = New System.Windows.Forms.TextBox()
        Me.txtAmtLocalTaxCorrect = New System.Windows.Forms.TextBox()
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
        Me.Label1.Text = "Form W-3c"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(160, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(380, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Transmittal of Corrected Wage and Tax Statements"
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
        'lblInstruction
        '
        Me.lblInstruction.Location = New System.Drawing.Point(700, 12)
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(280, 18)
        Me.lblInstruction.TabIndex = 3
        Me.lblInstruction.Text = "Official W-2c/W-3c IRS Instructions"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtYearCorrected)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtFilerName)
        Me.Panel1.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel1.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtKindOfPayer)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtKindOfEmployer)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.txtW2cNum)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtContactPerson)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.txtPhoneNum)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.txtFaxNum)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtEmail)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.txtAmtWagesReported)
        Me.Panel1.Controls.Add(Me.txtAmtWagesCorrect)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.txtAmtFedIncomeTWHReported)
        Me.Panel1.Controls.Add(Me.txtAmtFedIncomeTWHCorrect)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.txtAmtSSWagesReported)
        Me.Panel1.Controls.Add(Me.txtAmtSSWagesCorrect)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.txtAmtSSTWHReported)
        Me.Panel1.Controls.Add(Me.txtAmtSSTWHCorrect)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.txtAmtMedicareWagesTipsReported)
        Me.Panel1.Controls.Add(Me.txtAmtMedicareWagesTipsCorrect)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.txtAmtMedicareTWHReported)
        Me.Panel1.Controls.Add(Me.txtAmtMedicareTWHCorrect)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.txtAmtSSTipsReported)
        Me.Panel1.Controls.Add(Me.txtAmtSSTipsCorrect)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.txtAmtAllocatedTipsReported)
        Me.Panel1.Controls.Add(Me.txtAmtAllocatedTipsCorrect)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.txtAmtDependentCareBenefitsReported)
        Me.Panel1.Controls.Add(Me.txtAmtDependentCareBenefitsCorrect)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.txtAmtNonqualifiedPlansReported)
        Me.Panel1.Controls.Add(Me.txtAmtNonqualifiedPlansCorrect)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.txtAmtDeferredReported)
        Me.Panel1.Controls.Add(Me.txtAmtDeferredCorrect)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.txtAmtStateWagesReported)
        Me.Panel1.Controls.Add(Me.txtAmtStateWagesCorrect)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.txtAmtStateTaxReported)
        Me.Panel1.Controls.Add(Me.txtAmtStateTaxCorrect)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.txtAmtLocalWagesReported)
        Me.Panel1.Controls.Add(Me.txtAmtLocalWagesCorrect)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.txtAmtLocalTaxReported)
        Me.Panel1.Controls.Add(Me.txtAmtLocalTaxCorrect)
        Me.Panel1.Location = New System.Drawing.Point(5, 40)
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(985, 550)
        Me.Panel1.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(185, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "a  Tax year/Form corrected"
        '
        'txtYearCorrected
        '
        Me.txtYearCorrected.Location = New System.Drawing.Point(10, 24)
        Me.txtYearCorrected.ReadOnly = True
        Me.txtYearCorrected.Name = "txtYearCorrected"
        Me.txtYearCorrected.Size = New System.Drawing.Size(80, 20)
        Me.txtYearCorrected.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(100, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 14)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "/ W-2"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(200, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(300, 14)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "b  Employer's name, address, and ZIP code"
        '
        'txtFilerName
        '
        Me.txtFilerName.Location = New System.Drawing.Point(200, 24)
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.Size = New System.Drawing.Size(300, 20)
        Me.txtFilerName.TabIndex = 9
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(200, 46)
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(300, 20)
        Me.txtFilerAddressLine1.TabIndex = 10
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(200, 68)
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(300, 20)
        Me.txtFilerAddressCityStateZip.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(520, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 14)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "c  Kind of Payer"
        '
        'txtKindOfPayer
        '
        Me.txtKindOfPayer.Location = New System.Drawing.Point(520, 24)
        Me.txtKindOfPayer.ReadOnly = True
        Me.txtKindOfPayer.Name = "txtKindOfPayer"
        Me.txtKindOfPayer.Size = New System.Drawing.Size(200, 20)
        Me.txtKindOfPayer.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(730, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 14)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Kind of Employer"
        '
        'txtKindOfEmployer
        '
        Me.txtKindOfEmployer.Location = New System.Drawing.Point(730, 24)
        Me.txtKindOfEmployer.ReadOnly = True
        Me.txtKindOfEmployer.Name = "txtKindOfEmployer"
        Me.txtKindOfEmployer.Size = New System.Drawing.Size(200, 20)
        Me.txtKindOfEmployer.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(520, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 14)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "d  Number of Forms W-2c"
        '
        'txtW2cNum
        '
        Me.txtW2cNum.Location = New System.Drawing.Point(520, 68)
        Me.txtW2cNum.ReadOnly = True
        Me.txtW2cNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtW2cNum.Name = "txtW2cNum"
        Me.txtW2cNum.Size = New System.Drawing.Size(100, 20)
        Me.txtW2cNum.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(730, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 14)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "e  Employer's Federal EIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(730, 68)
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(150, 20)
        Me.txtTaxpayerNo.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 100)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 14)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Employer's contact person"
        '
        'txtContactPerson
        '
        Me.txtContactPerson.Location = New System.Drawing.Point(10, 116)
        Me.txtContactPerson.MaxLength = 27
        Me.txtContactPerson.Name = "txtContactPerson"
        Me.txtContactPerson.Size = New System.Drawing.Size(250, 20)
        Me.txtContactPerson.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(270, 100)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(155, 14)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Employer's telephone number"
        '
        'txtPhoneNum
        '
        Me.txtPhoneNum.Location = New System.Drawing.Point(270, 116)
        Me.txtPhoneNum.MaxLength = 20
        Me.txtPhoneNum.Name = "txtPhoneNum"
        Me.txtPhoneNum.Size = New System.Drawing.Size(150, 20)
        Me.txtPhoneNum.TabIndex = 23
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(430, 100)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(155, 14)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Employer's fax number"
        '
        'txtFaxNum
        '
        Me.txtFaxNum.Location = New System.Drawing.Point(430, 116)
        Me.txtFaxNum.MaxLength = 20
        Me.txtFaxNum.Name = "txtFaxNum"
        Me.txtFaxNum.Size = New System.Drawing.Size(150, 20)
        Me.txtFaxNum.TabIndex = 25
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(590, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(250, 14)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Employer's email address"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(590, 116)
        Me.txtEmail.MaxLength = 40
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(250, 20)
        Me.txtEmail.TabIndex = 27
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(260, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 14)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Previously reported"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(430, 150)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 14)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Correct information"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 175)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(240, 14)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "1  Wages, tips, other compensation"
        '
        'txtAmtWagesReported
        '
        Me.txtAmtWagesReported.Location = New System.Drawing.Point(260, 172)
        Me.txtAmtWagesReported.ReadOnly = True
        Me.txtAmtWagesReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtWagesReported.Name = "txtAmtWagesReported"
        Me.txtAmtWagesReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtWagesReported.TabIndex = 31
        '
        'txtAmtWagesCorrect
        '
        Me.txtAmtWagesCorrect.Location = New System.Drawing.Point(430, 172)
        Me.txtAmtWagesCorrect.ReadOnly = True
        Me.txtAmtWagesCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtWagesCorrect.Name = "txtAmtWagesCorrect"
        Me.txtAmtWagesCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtWagesCorrect.TabIndex = 32
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(10, 199)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(240, 14)
        Me.Label17.TabIndex = 33
        Me.Label17.Text = "2  Federal income tax withheld"
        '
        'txtAmtFedIncomeTWHReported
        '
        Me.txtAmtFedIncomeTWHReported.Location = New System.Drawing.Point(260, 196)
        Me.txtAmtFedIncomeTWHReported.ReadOnly = True
        Me.txtAmtFedIncomeTWHReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtFedIncomeTWHReported.Name = "txtAmtFedIncomeTWHReported"
        Me.txtAmtFedIncomeTWHReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtFedIncomeTWHReported.TabIndex = 34
        '
        'txtAmtFedIncomeTWHCorrect
        '
        Me.txtAmtFedIncomeTWHCorrect.Location = New System.Drawing.Point(430, 196)
        Me.txtAmtFedIncomeTWHCorrect.ReadOnly = True
        Me.txtAmtFedIncomeTWHCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtFedIncomeTWHCorrect.Name = "txtAmtFedIncomeTWHCorrect"
        Me.txtAmtFedIncomeTWHCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtFedIncomeTWHCorrect.TabIndex = 35
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 223)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(240, 14)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "3  Social security wages"
        '
        'txtAmtSSWagesReported
        '
        Me.txtAmtSSWagesReported.Location = New System.Drawing.Point(260, 220)
        Me.txtAmtSSWagesReported.ReadOnly = True
        Me.txtAmtSSWagesReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtSSWagesReported.Name = "txtAmtSSWagesReported"
        Me.txtAmtSSWagesReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtSSWagesReported.TabIndex = 37
        '
        'txtAmtSSWagesCorrect
        '
        Me.txtAmtSSWagesCorrect.Location = New System.Drawing.Point(430, 220)
        Me.txtAmtSSWagesCorrect.ReadOnly = True
        Me.txtAmtSSWagesCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtSSWagesCorrect.Name = "txtAmtSSWagesCorrect"
        Me.txtAmtSSWagesCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtSSWagesCorrect.TabIndex = 38
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 247)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(240, 14)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "4  Social security tax withheld"
        '
        'txtAmtSSTWHReported
        '
        Me.txtAmtSSTWHReported.Location = New System.Drawing.Point(260, 244)
        Me.txtAmtSSTWHReported.ReadOnly = True
        Me.txtAmtSSTWHReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtSSTWHReported.Name = "txtAmtSSTWHReported"
        Me.txtAmtSSTWHReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtSSTWHReported.TabIndex = 40
        '
        'txtAmtSSTWHCorrect
        '
        Me.txtAmtSSTWHCorrect.Location = New System.Drawing.Point(430, 244)
        Me.txtAmtSSTWHCorrect.ReadOnly = True
        Me.txtAmtSSTWHCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtSSTWHCorrect.Name = "txtAmtSSTWHCorrect"
        Me.txtAmtSSTWHCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtSSTWHCorrect.TabIndex = 41
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 271)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(240, 14)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "5  Medicare wages and tips"
        '
        'txtAmtMedicareWagesTipsReported
        '
        Me.txtAmtMedicareWagesTipsReported.Location = New System.Drawing.Point(260, 268)
        Me.txtAmtMedicareWagesTipsReported.ReadOnly = True
        Me.txtAmtMedicareWagesTipsReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtMedicareWagesTipsReported.Name = "txtAmtMedicareWagesTipsReported"
        Me.txtAmtMedicareWagesTipsReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtMedicareWagesTipsReported.TabIndex = 43
        '
        'txtAmtMedicareWagesTipsCorrect
        '
        Me.txtAmtMedicareWagesTipsCorrect.Location = New System.Drawing.Point(430, 268)
        Me.txtAmtMedicareWagesTipsCorrect.ReadOnly = True
        Me.txtAmtMedicareWagesTipsCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtMedicareWagesTipsCorrect.Name = "txtAmtMedicareWagesTipsCorrect"
        Me.txtAmtMedicareWagesTipsCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtMedicareWagesTipsCorrect.TabIndex = 44
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 295)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(240, 14)
        Me.Label21.TabIndex = 45
        Me.Label21.Text = "6  Medicare tax withheld"
        '
        'txtAmtMedicareTWHReported
        '
        Me.txtAmtMedicareTWHReported.Location = New System.Drawing.Point(260, 292)
        Me.txtAmtMedicareTWHReported.ReadOnly = True
        Me.txtAmtMedicareTWHReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtMedicareTWHReported.Name = "txtAmtMedicareTWHReported"
        Me.txtAmtMedicareTWHReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtMedicareTWHReported.TabIndex = 46
        '
        'txtAmtMedicareTWHCorrect
        '
        Me.txtAmtMedicareTWHCorrect.Location = New System.Drawing.Point(430, 292)
        Me.txtAmtMedicareTWHCorrect.ReadOnly = True
        Me.txtAmtMedicareTWHCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtMedicareTWHCorrect.Name = "txtAmtMedicareTWHCorrect"
        Me.txtAmtMedicareTWHCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtMedicareTWHCorrect.TabIndex = 47
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(10, 319)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(240, 14)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "7  Social security tips"
        '
        'txtAmtSSTipsReported
        '
        Me.txtAmtSSTipsReported.Location = New System.Drawing.Point(260, 316)
        Me.txtAmtSSTipsReported.ReadOnly = True
        Me.txtAmtSSTipsReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtSSTipsReported.Name = "txtAmtSSTipsReported"
        Me.txtAmtSSTipsReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtSSTipsReported.TabIndex = 49
        '
        'txtAmtSSTipsCorrect
        '
        Me.txtAmtSSTipsCorrect.Location = New System.Drawing.Point(430, 316)
        Me.txtAmtSSTipsCorrect.ReadOnly = True
        Me.txtAmtSSTipsCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtSSTipsCorrect.Name = "txtAmtSSTipsCorrect"
        Me.txtAmtSSTipsCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtSSTipsCorrect.TabIndex = 50
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(10, 343)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(240, 14)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "8  Allocated tips"
        '
        'txtAmtAllocatedTipsReported
        '
        Me.txtAmtAllocatedTipsReported.Location = New System.Drawing.Point(260, 340)
        Me.txtAmtAllocatedTipsReported.ReadOnly = True
        Me.txtAmtAllocatedTipsReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtAllocatedTipsReported.Name = "txtAmtAllocatedTipsReported"
        Me.txtAmtAllocatedTipsReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtAllocatedTipsReported.TabIndex = 52
        '
        'txtAmtAllocatedTipsCorrect
        '
        Me.txtAmtAllocatedTipsCorrect.Location = New System.Drawing.Point(430, 340)
        Me.txtAmtAllocatedTipsCorrect.ReadOnly = True
        Me.txtAmtAllocatedTipsCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtAllocatedTipsCorrect.Name = "txtAmtAllocatedTipsCorrect"
        Me.txtAmtAllocatedTipsCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtAllocatedTipsCorrect.TabIndex = 53
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 367)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(240, 14)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "10  Dependent care benefits"
        '
        'txtAmtDependentCareBenefitsReported
        '
        Me.txtAmtDependentCareBenefitsReported.Location = New System.Drawing.Point(260, 364)
        Me.txtAmtDependentCareBenefitsReported.ReadOnly = True
        Me.txtAmtDependentCareBenefitsReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtDependentCareBenefitsReported.Name = "txtAmtDependentCareBenefitsReported"
        Me.txtAmtDependentCareBenefitsReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtDependentCareBenefitsReported.TabIndex = 55
        '
        'txtAmtDependentCareBenefitsCorrect
        '
        Me.txtAmtDependentCareBenefitsCorrect.Location = New System.Drawing.Point(430, 364)
        Me.txtAmtDependentCareBenefitsCorrect.ReadOnly = True
        Me.txtAmtDependentCareBenefitsCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtDependentCareBenefitsCorrect.Name = "txtAmtDependentCareBenefitsCorrect"
        Me.txtAmtDependentCareBenefitsCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtDependentCareBenefitsCorrect.TabIndex = 56
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(10, 391)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(240, 14)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = "11  Nonqualified plans"
        '
        'txtAmtNonqualifiedPlansReported
        '
        Me.txtAmtNonqualifiedPlansReported.Location = New System.Drawing.Point(260, 388)
        Me.txtAmtNonqualifiedPlansReported.ReadOnly = True
        Me.txtAmtNonqualifiedPlansReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtNonqualifiedPlansReported.Name = "txtAmtNonqualifiedPlansReported"
        Me.txtAmtNonqualifiedPlansReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtNonqualifiedPlansReported.TabIndex = 58
        '
        'txtAmtNonqualifiedPlansCorrect
        '
        Me.txtAmtNonqualifiedPlansCorrect.Location = New System.Drawing.Point(430, 388)
        Me.txtAmtNonqualifiedPlansCorrect.ReadOnly = True
        Me.txtAmtNonqualifiedPlansCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtNonqualifiedPlansCorrect.Name = "txtAmtNonqualifiedPlansCorrect"
        Me.txtAmtNonqualifiedPlansCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtNonqualifiedPlansCorrect.TabIndex = 59
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 415)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(240, 14)
        Me.Label26.TabIndex = 60
        Me.Label26.Text = "12a  Deferred compensation"
        '
        'txtAmtDeferredReported
        '
        Me.txtAmtDeferredReported.Location = New System.Drawing.Point(260, 412)
        Me.txtAmtDeferredReported.ReadOnly = True
        Me.txtAmtDeferredReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtDeferredReported.Name = "txtAmtDeferredReported"
        Me.txtAmtDeferredReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtDeferredReported.TabIndex = 61
        '
        'txtAmtDeferredCorrect
        '
        Me.txtAmtDeferredCorrect.Location = New System.Drawing.Point(430, 412)
        Me.txtAmtDeferredCorrect.ReadOnly = True
        Me.txtAmtDeferredCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtDeferredCorrect.Name = "txtAmtDeferredCorrect"
        Me.txtAmtDeferredCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtDeferredCorrect.TabIndex = 62
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(10, 439)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(240, 14)
        Me.Label27.TabIndex = 63
        Me.Label27.Text = "16  State wages, tips, etc."
        '
        'txtAmtStateWagesReported
        '
        Me.txtAmtStateWagesReported.Location = New System.Drawing.Point(260, 436)
        Me.txtAmtStateWagesReported.ReadOnly = True
        Me.txtAmtStateWagesReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtStateWagesReported.Name = "txtAmtStateWagesReported"
        Me.txtAmtStateWagesReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtStateWagesReported.TabIndex = 64
        '
        'txtAmtStateWagesCorrect
        '
        Me.txtAmtStateWagesCorrect.Location = New System.Drawing.Point(430, 436)
        Me.txtAmtStateWagesCorrect.ReadOnly = True
        Me.txtAmtStateWagesCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtStateWagesCorrect.Name = "txtAmtStateWagesCorrect"
        Me.txtAmtStateWagesCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtStateWagesCorrect.TabIndex = 65
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(10, 463)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(240, 14)
        Me.Label28.TabIndex = 66
        Me.Label28.Text = "17  State income tax"
        '
        'txtAmtStateTaxReported
        '
        Me.txtAmtStateTaxReported.Location = New System.Drawing.Point(260, 460)
        Me.txtAmtStateTaxReported.ReadOnly = True
        Me.txtAmtStateTaxReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtStateTaxReported.Name = "txtAmtStateTaxReported"
        Me.txtAmtStateTaxReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtStateTaxReported.TabIndex = 67
        '
        'txtAmtStateTaxCorrect
        '
        Me.txtAmtStateTaxCorrect.Location = New System.Drawing.Point(430, 460)
        Me.txtAmtStateTaxCorrect.ReadOnly = True
        Me.txtAmtStateTaxCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtStateTaxCorrect.Name = "txtAmtStateTaxCorrect"
        Me.txtAmtStateTaxCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtStateTaxCorrect.TabIndex = 68
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(10, 487)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(240, 14)
        Me.Label29.TabIndex = 69
        Me.Label29.Text = "18  Local wages, tips, etc."
        '
        'txtAmtLocalWagesReported
        '
        Me.txtAmtLocalWagesReported.Location = New System.Drawing.Point(260, 484)
        Me.txtAmtLocalWagesReported.ReadOnly = True
        Me.txtAmtLocalWagesReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtLocalWagesReported.Name = "txtAmtLocalWagesReported"
        Me.txtAmtLocalWagesReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtLocalWagesReported.TabIndex = 70
        '
        'txtAmtLocalWagesCorrect
        '
        Me.txtAmtLocalWagesCorrect.Location = New System.Drawing.Point(430, 484)
        Me.txtAmtLocalWagesCorrect.ReadOnly = True
        Me.txtAmtLocalWagesCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtLocalWagesCorrect.Name = "txtAmtLocalWagesCorrect"
        Me.txtAmtLocalWagesCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtLocalWagesCorrect.TabIndex = 71
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(10, 511)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(240, 14)
        Me.Label30.TabIndex = 72
        Me.Label30.Text = "19  Local income tax"
        '
        'txtAmtLocalTaxReported
        '
        Me.txtAmtLocalTaxReported.Location = New System.Drawing.Point(260, 508)
        Me.txtAmtLocalTaxReported.ReadOnly = True
        Me.txtAmtLocalTaxReported.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtLocalTaxReported.Name = "txtAmtLocalTaxReported"
        Me.txtAmtLocalTaxReported.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtLocalTaxReported.TabIndex = 73
        '
        'txtAmtLocalTaxCorrect
        '
        Me.txtAmtLocalTaxCorrect.Location = New System.Drawing.Point(430, 508)
        Me.txtAmtLocalTaxCorrect.ReadOnly = True
        Me.txtAmtLocalTaxCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtAmtLocalTaxCorrect.Name = "txtAmtLocalTaxCorrect"
        Me.txtAmtLocalTaxCorrect.Size = New System.Drawing.Size(150, 20)
        Me.txtAmtLocalTaxCorrect.TabIndex = 74
        '
        'IrsFormW3CUc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblFormYear)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "IrsFormW3CUc"
        Me.Size = New System.Drawing.Size(1000, 600)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblFormYear As System.Windows.Forms.Label
    Friend WithEvents lblInstruction As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtYearCorrected As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFilerName As System.Windows.Forms.TextBox
    Friend WithEvents txtFilerAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFilerAddressCityStateZip As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtKindOfPayer As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtKindOfEmployer As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtW2cNum As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtTaxpayerNo As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtContactPerson As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtPhoneNum As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtFaxNum As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtAmtWagesReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtWagesCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtAmtFedIncomeTWHReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtFedIncomeTWHCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtAmtSSWagesReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtSSWagesCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtAmtSSTWHReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtSSTWHCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtAmtMedicareWagesTipsReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtMedicareWagesTipsCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtAmtMedicareTWHReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtMedicareTWHCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtAmtSSTipsReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtSSTipsCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtAmtAllocatedTipsReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtAllocatedTipsCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtAmtDependentCareBenefitsReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtDependentCareBenefitsCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtAmtNonqualifiedPlansReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtNonqualifiedPlansCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtAmtDeferredReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtDeferredCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtAmtStateWagesReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtStateWagesCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtAmtStateTaxReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtStateTaxCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtAmtLocalWagesReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtLocalWagesCorrect As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtAmtLocalTaxReported As System.Windows.Forms.TextBox
    Friend WithEvents txtAmtLocalTaxCorrect As System.Windows.Forms.TextBox
End Class
