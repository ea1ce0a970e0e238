' The 1094-C's layout: Parts I and II on the first tab, Part III's months on the second, Part IV's other members (lines 36-65) on the third.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IrsForm1094Cuc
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtFilerAddressCity = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFilerAddressState = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtFilerAddressZip = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtContactFirstName = New System.Windows.Forms.TextBox()
        Me.txtContactMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtContactLastName = New System.Windows.Forms.TextBox()
        Me.txtContactSuffix = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtContactPhone = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtProviderName = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtProviderEin = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtProviderStreet = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtProviderCity = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtProviderState = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtProviderPostal = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtProviderContactFirstName = New System.Windows.Forms.TextBox()
        Me.txtProviderContactMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtProviderContactLastName = New System.Windows.Forms.TextBox()
        Me.txtProviderContactSuffix = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtProviderPhone = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtTotalFormCount = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkIsAuthoritative = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtTotalFormForAle = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.chkIsMemberAleGroup = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.chkIsQualifyingOffer = New System.Windows.Forms.CheckBox()
        Me.chkIsSection4980h = New System.Windows.Forms.CheckBox()
        Me.chkIs98Percent = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.chkP3AllMonthsEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3AllMonthsFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3AllMonthsTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3AllMonthsAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3AllMonthsSection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.chkP3JanEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3JanFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3JanTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3JanAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3JanSection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.chkP3FebEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3FebFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3FebTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3FebAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3FebSection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.chkP3MarEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3MarFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3MarTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3MarAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3MarSection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.chkP3AprilEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3AprilFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3AprilTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3AprilAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3AprilSection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.chkP3MayEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3MayFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3MayTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3MayAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3MaySection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.chkP3JuneEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3JuneFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3JuneTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3JuneAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3JuneSection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.chkP3JulyEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3JulyFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3JulyTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3JulyAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3JulySection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.chkP3AugEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3AugFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3AugTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3AugAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3AugSection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.chkP3SepEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3SepFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3SepTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3SepAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3SepSection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.chkP3OctEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3OctFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3OctTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3OctAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3OctSection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.chkP3NovEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3NovFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3NovTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3NovAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3NovSection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.chkP3DecEssentialOffer = New System.Windows.Forms.CheckBox()
        Me.txtP3DecFullTimeCount = New System.Windows.Forms.TextBox()
        Me.txtP3DecTotalCount = New System.Windows.Forms.TextBox()
        Me.chkP3DecAggregatedGroup = New System.Windows.Forms.CheckBox()
        Me.chkP3DecSection4980hRelief = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtP4L36Name = New System.Windows.Forms.TextBox()
        Me.txtP4L36Ein = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtP4L37Name = New System.Windows.Forms.TextBox()
        Me.txtP4L37Ein = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtP4L38Name = New System.Windows.Forms.TextBox()
        Me.txtP4L38Ein = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtP4L39Name = New System.Windows.Forms.TextBox()
        Me.txtP4L39Ein = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtP4L40Name = New System.Windows.Forms.TextBox()
        Me.txtP4L40Ein = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtP4L41Name = New System.Windows.Forms.TextBox()
        Me.txtP4L41Ein = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtP4L42Name = New System.Windows.Forms.TextBox()
        Me.txtP4L42Ein = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtP4L43Name = New System.Windows.Forms.TextBox()
        Me.txtP4L43Ein = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtP4L44Name = New System.Windows.Forms.TextBox()
        Me.txtP4L44Ein = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtP4L45Name = New System.Windows.Forms.TextBox()
        Me.txtP4L45Ein = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtP4L46Name = New System.Windows.Forms.TextBox()
        Me.txtP4L46Ein = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtP4L47Name = New System.Windows.Forms.TextBox()
        Me.txtP4L47Ein = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtP4L48Name = New System.Windows.Forms.TextBox()
        Me.txtP4L48Ein = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtP4L49Name = New System.Windows.Forms.TextBox()
        Me.txtP4L49Ein = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtP4L50Name = New System.Windows.Forms.TextBox()
        Me.txtP4L50Ein = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtP4L51Name = New System.Windows.Forms.TextBox()
        Me.txtP4L51Ein = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtP4L52Name = New System.Windows.Forms.TextBox()
        Me.txtP4L52Ein = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtP4L53Name = New System.Windows.Forms.TextBox()
        Me.txtP4L53Ein = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtP4L54Name = New System.Windows.Forms.TextBox()
        Me.txtP4L54Ein = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtP4L55Name = New System.Windows.Forms.TextBox()
        Me.txtP4L55Ein = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtP4L56Name = New System.Windows.Forms.TextBox()
        Me.txtP4L56Ein = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtP4L57Name = New System.Windows.Forms.TextBox()
        Me.txtP4L57Ein = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtP4L58Name = New System.Windows.Forms.TextBox()
        Me.txtP4L58Ein = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txtP4L59Name = New System.Windows.Forms.TextBox()
        Me.txtP4L59Ein = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtP4L60Name = New System.Windows.Forms.TextBox()
        Me.txtP4L60Ein = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtP4L61Name = New System.Windows.Forms.TextBox()
        Me.txtP4L61Ein = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txtP4L62Name = New System.Windows.Forms.TextBox()
        Me.txtP4L62Ein = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txtP4L63Name = New System.Windows.Forms.TextBox()
        Me.txtP4L63Ein = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtP4L64Name = New System.Windows.Forms.TextBox()
        Me.txtP4L64Ein = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txtP4L65Name = New System.Windows.Forms.TextBox()
        Me.txtP4L65Ein = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(10, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Form 1094-C"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(160, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(420, 30)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Transmittal of Employer-Provided Health Insurance Offer and Coverage Information Returns"
        '
        'lblFormYear
        '
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.Location = New System.Drawing.Point(590, 12)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.Size = New System.Drawing.Size(60, 18)
        Me.lblFormYear.TabIndex = 2
        Me.lblFormYear.Text = "2019"
        '
        'chkIsCorrected
        '
        Me.chkIsCorrected.Location = New System.Drawing.Point(660, 12)
        Me.chkIsCorrected.Name = "chkIsCorrected"
        Me.chkIsCorrected.Size = New System.Drawing.Size(110, 18)
        Me.chkIsCorrected.TabIndex = 3
        Me.chkIsCorrected.Text = "CORRECTED"
        '
        'lblInstruction
        '
        Me.lblInstruction.Location = New System.Drawing.Point(780, 12)
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(210, 18)
        Me.lblInstruction.TabIndex = 4
        Me.lblInstruction.Text = "Official 1094-C IRS Instructions"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(5, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(985, 550)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtFilerName)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtTaxpayerNo)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressLine1)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressCity)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressState)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressZip)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.txtContactFirstName)
        Me.TabPage1.Controls.Add(Me.txtContactMiddleInitial)
        Me.TabPage1.Controls.Add(Me.txtContactLastName)
        Me.TabPage1.Controls.Add(Me.txtContactSuffix)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.txtContactPhone)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.txtProviderName)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.txtProviderEin)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.txtProviderStreet)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.txtProviderCity)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.txtProviderState)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.txtProviderPostal)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.txtProviderContactFirstName)
        Me.TabPage1.Controls.Add(Me.txtProviderContactMiddleInitial)
        Me.TabPage1.Controls.Add(Me.txtProviderContactLastName)
        Me.TabPage1.Controls.Add(Me.txtProviderContactSuffix)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.txtProviderPhone)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.txtTotalFormCount)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.chkIsAuthoritative)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.txtTotalFormForAle)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.chkIsMemberAleGroup)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.chkIsQualifyingOffer)
        Me.TabPage1.Controls.Add(Me.chkIsSection4980h)
        Me.TabPage1.Controls.Add(Me.chkIs98Percent)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(977, 524)
        Me.TabPage1.TabIndex = 6
        Me.TabPage1.Text = "Parts I and II"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.chkP3AllMonthsEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3AllMonthsFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3AllMonthsTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3AllMonthsAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3AllMonthsSection4980hRelief)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.chkP3JanEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3JanFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3JanTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3JanAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3JanSection4980hRelief)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.chkP3FebEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3FebFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3FebTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3FebAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3FebSection4980hRelief)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.chkP3MarEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3MarFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3MarTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3MarAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3MarSection4980hRelief)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.chkP3AprilEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3AprilFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3AprilTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3AprilAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3AprilSection4980hRelief)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.chkP3MayEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3MayFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3MayTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3MayAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3MaySection4980hRelief)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.chkP3JuneEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3JuneFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3JuneTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3JuneAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3JuneSection4980hRelief)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.chkP3JulyEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3JulyFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3JulyTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3JulyAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3JulySection4980hRelief)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.chkP3AugEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3AugFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3AugTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3AugAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3AugSection4980hRelief)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.chkP3SepEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3SepFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3SepTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3SepAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3SepSection4980hRelief)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.chkP3OctEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3OctFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3OctTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3OctAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3OctSection4980hRelief)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.chkP3NovEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3NovFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3NovTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3NovAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3NovSection4980hRelief)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.chkP3DecEssentialOffer)
        Me.TabPage2.Controls.Add(Me.txtP3DecFullTimeCount)
        Me.TabPage2.Controls.Add(Me.txtP3DecTotalCount)
        Me.TabPage2.Controls.Add(Me.chkP3DecAggregatedGroup)
        Me.TabPage2.Controls.Add(Me.chkP3DecSection4980hRelief)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(977, 524)
        Me.TabPage2.TabIndex = 7
        Me.TabPage2.Text = "Part III"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.txtP4L36Name)
        Me.TabPage3.Controls.Add(Me.txtP4L36Ein)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.txtP4L37Name)
        Me.TabPage3.Controls.Add(Me.txtP4L37Ein)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.txtP4L38Name)
        Me.TabPage3.Controls.Add(Me.txtP4L38Ein)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.txtP4L39Name)
        Me.TabPage3.Controls.Add(Me.txtP4L39Ein)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.txtP4L40Name)
        Me.TabPage3.Controls.Add(Me.txtP4L40Ein)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.txtP4L41Name)
        Me.TabPage3.Controls.Add(Me.txtP4L41Ein)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.txtP4L42Name)
        Me.TabPage3.Controls.Add(Me.txtP4L42Ein)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.txtP4L43Name)
        Me.TabPage3.Controls.Add(Me.txtP4L43Ein)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.txtP4L44Name)
        Me.TabPage3.Controls.Add(Me.txtP4L44Ein)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.txtP4L45Name)
        Me.TabPage3.Controls.Add(Me.txtP4L45Ein)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.txtP4L46Name)
        Me.TabPage3.Controls.Add(Me.txtP4L46Ein)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.txtP4L47Name)
        Me.TabPage3.Controls.Add(Me.txtP4L47Ein)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Controls.Add(Me.txtP4L48Name)
        Me.TabPage3.Controls.Add(Me.txtP4L48Ein)
        Me.TabPage3.Controls.Add(Me.Label61)
        Me.TabPage3.Controls.Add(Me.txtP4L49Name)
        Me.TabPage3.Controls.Add(Me.txtP4L49Ein)
        Me.TabPage3.Controls.Add(Me.Label62)
        Me.TabPage3.Controls.Add(Me.txtP4L50Name)
        Me.TabPage3.Controls.Add(Me.txtP4L50Ein)
        Me.TabPage3.Controls.Add(Me.Label63)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.Controls.Add(Me.Label65)
        Me.TabPage3.Controls.Add(Me.txtP4L51Name)
        Me.TabPage3.Controls.Add(Me.txtP4L51Ein)
        Me.TabPage3.Controls.Add(Me.Label66)
        Me.TabPage3.Controls.Add(Me.txtP4L52Name)
        Me.TabPage3.Controls.Add(Me.txtP4L52Ein)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Controls.Add(Me.txtP4L53Name)
        Me.TabPage3.Controls.Add(Me.txtP4L53Ein)
        Me.TabPage3.Controls.Add(Me.Label68)
        Me.TabPage3.Controls.Add(Me.txtP4L54Name)
        Me.TabPage3.Controls.Add(Me.txtP4L54Ein)
        Me.TabPage3.Controls.Add(Me.Label69)
        Me.TabPage3.Controls.Add(Me.txtP4L55Name)
        Me.TabPage3.Controls.Add(Me.txtP4L55Ein)
        Me.TabPage3.Controls.Add(Me.Label70)
        Me.TabPage3.Controls.Add(Me.txtP4L56Name)
        Me.TabPage3.Controls.Add(Me.txtP4L56Ein)
        Me.TabPage3.Controls.Add(Me.Label71)
        Me.TabPage3.Controls.Add(Me.txtP4L57Name)
        Me.TabPage3.Controls.Add(Me.txtP4L57Ein)
        Me.TabPage3.Controls.Add(Me.Label72)
        Me.TabPage3.Controls.Add(Me.txtP4L58Name)
        Me.TabPage3.Controls.Add(Me.txtP4L58Ein)
        Me.TabPage3.Controls.Add(Me.Label73)
        Me.TabPage3.Controls.Add(Me.txtP4L59Name)
        Me.TabPage3.Controls.Add(Me.txtP4L59Ein)
        Me.TabPage3.Controls.Add(Me.Label74)
        Me.TabPage3.Controls.Add(Me.txtP4L60Name)
        Me.TabPage3.Controls.Add(Me.txtP4L60Ein)
        Me.TabPage3.Controls.Add(Me.Label75)
        Me.TabPage3.Controls.Add(Me.txtP4L61Name)
        Me.TabPage3.Controls.Add(Me.txtP4L61Ein)
        Me.TabPage3.Controls.Add(Me.Label76)
        Me.TabPage3.Controls.Add(Me.txtP4L62Name)
        Me.TabPage3.Controls.Add(Me.txtP4L62Ein)
        Me.TabPage3.Controls.Add(Me.Label77)
        Me.TabPage3.Controls.Add(Me.txtP4L63Name)
        Me.TabPage3.Controls.Add(Me.txtP4L63Ein)
        Me.TabPage3.Controls.Add(Me.Label78)
        Me.TabPage3.Controls.Add(Me.txtP4L64Name)
        Me.TabPage3.Controls.Add(Me.txtP4L64Ein)
        Me.TabPage3.Controls.Add(Me.Label79)
        Me.TabPage3.Controls.Add(Me.txtP4L65Name)
        Me.TabPage3.Controls.Add(Me.txtP4L65Ein)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(977, 524)
        Me.TabPage3.TabIndex = 8
        Me.TabPage3.Text = "Part IV"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(10, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Part I   Applicable Large Employer Member (ALE Member)"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 14)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "1  Name of ALE Member (Employer)"
        '
        'txtFilerName
        '
        Me.txtFilerName.Location = New System.Drawing.Point(10, 42)
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.Size = New System.Drawing.Size(330, 20)
        Me.txtFilerName.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(350, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 14)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "2  EIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(350, 42)
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(130, 20)
        Me.txtTaxpayerNo.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(500, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(300, 14)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "3  Street address (including room or suite no.)"
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(500, 42)
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(300, 20)
        Me.txtFilerAddressLine1.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 14)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "4  City or town"
        '
        'txtFilerAddressCity
        '
        Me.txtFilerAddressCity.Location = New System.Drawing.Point(10, 84)
        Me.txtFilerAddressCity.ReadOnly = True
        Me.txtFilerAddressCity.Name = "txtFilerAddressCity"
        Me.txtFilerAddressCity.Size = New System.Drawing.Size(200, 20)
        Me.txtFilerAddressCity.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(220, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 14)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "5  State or province"
        '
        'txtFilerAddressState
        '
        Me.txtFilerAddressState.Location = New System.Drawing.Point(220, 84)
        Me.txtFilerAddressState.ReadOnly = True
        Me.txtFilerAddressState.Name = "txtFilerAddressState"
        Me.txtFilerAddressState.Size = New System.Drawing.Size(120, 20)
        Me.txtFilerAddressState.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(350, 68)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(250, 14)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "6  Country and ZIP or foreign postal code"
        '
        'txtFilerAddressZip
        '
        Me.txtFilerAddressZip.Location = New System.Drawing.Point(350, 84)
        Me.txtFilerAddressZip.ReadOnly = True
        Me.txtFilerAddressZip.Name = "txtFilerAddressZip"
        Me.txtFilerAddressZip.Size = New System.Drawing.Size(130, 20)
        Me.txtFilerAddressZip.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(345, 14)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "7  Name of person to contact (first, middle initial, last, suffix)"
        '
        'txtContactFirstName
        '
        Me.txtContactFirstName.Location = New System.Drawing.Point(10, 126)
        Me.txtContactFirstName.MaxLength = 20
        Me.txtContactFirstName.Name = "txtContactFirstName"
        Me.txtContactFirstName.Size = New System.Drawing.Size(130, 20)
        Me.txtContactFirstName.TabIndex = 23
        '
        'txtContactMiddleInitial
        '
        Me.txtContactMiddleInitial.Location = New System.Drawing.Point(145, 126)
        Me.txtContactMiddleInitial.MaxLength = 1
        Me.txtContactMiddleInitial.Name = "txtContactMiddleInitial"
        Me.txtContactMiddleInitial.Size = New System.Drawing.Size(25, 20)
        Me.txtContactMiddleInitial.TabIndex = 24
        '
        'txtContactLastName
        '
        Me.txtContactLastName.Location = New System.Drawing.Point(175, 126)
        Me.txtContactLastName.MaxLength = 20
        Me.txtContactLastName.Name = "txtContactLastName"
        Me.txtContactLastName.Size = New System.Drawing.Size(130, 20)
        Me.txtContactLastName.TabIndex = 25
        '
        'txtContactSuffix
        '
        Me.txtContactSuffix.Location = New System.Drawing.Point(310, 126)
        Me.txtContactSuffix.MaxLength = 3
        Me.txtContactSuffix.Name = "txtContactSuffix"
        Me.txtContactSuffix.Size = New System.Drawing.Size(40, 20)
        Me.txtContactSuffix.TabIndex = 26
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(360, 110)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(200, 14)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "8  Contact telephone number"
        '
        'txtContactPhone
        '
        Me.txtContactPhone.Location = New System.Drawing.Point(360, 126)
        Me.txtContactPhone.MaxLength = 20
        Me.txtContactPhone.Name = "txtContactPhone"
        Me.txtContactPhone.Size = New System.Drawing.Size(130, 20)
        Me.txtContactPhone.TabIndex = 28
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 152)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(300, 14)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "9  Name of Designated Government Entity (only if applicable)"
        '
        'txtProviderName
        '
        Me.txtProviderName.Location = New System.Drawing.Point(10, 168)
        Me.txtProviderName.MaxLength = 75
        Me.txtProviderName.Name = "txtProviderName"
        Me.txtProviderName.Size = New System.Drawing.Size(330, 20)
        Me.txtProviderName.TabIndex = 30
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(350, 152)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(145, 14)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "10  EIN"
        '
        'txtProviderEin
        '
        Me.txtProviderEin.Location = New System.Drawing.Point(350, 168)
        Me.txtProviderEin.MaxLength = 10
        Me.txtProviderEin.Name = "txtProviderEin"
        Me.txtProviderEin.Size = New System.Drawing.Size(130, 20)
        Me.txtProviderEin.TabIndex = 32
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(500, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(300, 14)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "11  Street address (including room or suite no.)"
        '
        'txtProviderStreet
        '
        Me.txtProviderStreet.Location = New System.Drawing.Point(500, 168)
        Me.txtProviderStreet.MaxLength = 75
        Me.txtProviderStreet.Name = "txtProviderStreet"
        Me.txtProviderStreet.Size = New System.Drawing.Size(300, 20)
        Me.txtProviderStreet.TabIndex = 34
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(10, 194)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 14)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "12  City or town"
        '
        'txtProviderCity
        '
        Me.txtProviderCity.Location = New System.Drawing.Point(10, 210)
        Me.txtProviderCity.MaxLength = 29
        Me.txtProviderCity.Name = "txtProviderCity"
        Me.txtProviderCity.Size = New System.Drawing.Size(200, 20)
        Me.txtProviderCity.TabIndex = 36
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(220, 194)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 14)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "13  State or province"
        '
        'txtProviderState
        '
        Me.txtProviderState.Location = New System.Drawing.Point(220, 210)
        Me.txtProviderState.MaxLength = 25
        Me.txtProviderState.Name = "txtProviderState"
        Me.txtProviderState.Size = New System.Drawing.Size(120, 20)
        Me.txtProviderState.TabIndex = 38
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(350, 194)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(250, 14)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "14  Country and ZIP or foreign postal code"
        '
        'txtProviderPostal
        '
        Me.txtProviderPostal.Location = New System.Drawing.Point(350, 210)
        Me.txtProviderPostal.MaxLength = 50
        Me.txtProviderPostal.Name = "txtProviderPostal"
        Me.txtProviderPostal.Size = New System.Drawing.Size(130, 20)
        Me.txtProviderPostal.TabIndex = 40
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(10, 236)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(345, 14)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "15  Name of person to contact (first, middle initial, last, suffix)"
        '
        'txtProviderContactFirstName
        '
        Me.txtProviderContactFirstName.Location = New System.Drawing.Point(10, 252)
        Me.txtProviderContactFirstName.MaxLength = 20
        Me.txtProviderContactFirstName.Name = "txtProviderContactFirstName"
        Me.txtProviderContactFirstName.Size = New System.Drawing.Size(130, 20)
        Me.txtProviderContactFirstName.TabIndex = 42
        '
        'txtProviderContactMiddleInitial
        '
        Me.txtProviderContactMiddleInitial.Location = New System.Drawing.Point(145, 252)
        Me.txtProviderContactMiddleInitial.MaxLength = 1
        Me.txtProviderContactMiddleInitial.Name = "txtProviderContactMiddleInitial"
        Me.txtProviderContactMiddleInitial.Size = New System.Drawing.Size(25, 20)
        Me.txtProviderContactMiddleInitial.TabIndex = 43
        '
        'txtProviderContactLastName
        '
        Me.txtProviderContactLastName.Location = New System.Drawing.Point(175, 252)
        Me.txtProviderContactLastName.MaxLength = 20
        Me.txtProviderContactLastName.Name = "txtProviderContactLastName"
        Me.txtProviderContactLastName.Size = New System.Drawing.Size(130, 20)
        Me.txtProviderContactLastName.TabIndex = 44
        '
        'txtProviderContactSuffix
        '
        Me.txtProviderContactSuffix.Location = New System.Drawing.Point(310, 252)
        Me.txtProviderContactSuffix.MaxLength = 3
        Me.txtProviderContactSuffix.Name = "txtProviderContactSuffix"
        Me.txtProviderContactSuffix.Size = New System.Drawing.Size(40, 20)
        Me.txtProviderContactSuffix.TabIndex = 45
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(360, 236)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(200, 14)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "16  Contact telephone number"
        '
        'txtProviderPhone
        '
        Me.txtProviderPhone.Location = New System.Drawing.Point(360, 252)
        Me.txtProviderPhone.MaxLength = 30
        Me.txtProviderPhone.Name = "txtProviderPhone"
        Me.txtProviderPhone.Size = New System.Drawing.Size(130, 20)
        Me.txtProviderPhone.TabIndex = 47
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 284)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(450, 14)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "18  Total number of Forms 1095-C submitted with this transmittal"
        '
        'txtTotalFormCount
        '
        Me.txtTotalFormCount.Location = New System.Drawing.Point(460, 281)
        Me.txtTotalFormCount.ReadOnly = True
        Me.txtTotalFormCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalFormCount.Name = "txtTotalFormCount"
        Me.txtTotalFormCount.Size = New System.Drawing.Size(80, 20)
        Me.txtTotalFormCount.TabIndex = 49
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 310)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(450, 14)
        Me.Label21.TabIndex = 50
        Me.Label21.Text = "19  Is this the authoritative transmittal for this ALE Member?"
        '
        'chkIsAuthoritative
        '
        Me.chkIsAuthoritative.Location = New System.Drawing.Point(460, 308)
        Me.chkIsAuthoritative.Name = "chkIsAuthoritative"
        Me.chkIsAuthoritative.Size = New System.Drawing.Size(60, 18)
        Me.chkIsAuthoritative.TabIndex = 51
        Me.chkIsAuthoritative.Text = "Yes"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.Location = New System.Drawing.Point(10, 340)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(400, 14)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "Part II   ALE Member Information"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(10, 362)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(450, 14)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "20  Total number of Forms 1095-C filed by and/or on behalf of ALE Member"
        '
        'txtTotalFormForAle
        '
        Me.txtTotalFormForAle.Location = New System.Drawing.Point(460, 359)
        Me.txtTotalFormForAle.MaxLength = 9
        Me.txtTotalFormForAle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTotalFormForAle.Name = "txtTotalFormForAle"
        Me.txtTotalFormForAle.Size = New System.Drawing.Size(80, 20)
        Me.txtTotalFormForAle.TabIndex = 54
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 388)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(450, 14)
        Me.Label24.TabIndex = 55
        Me.Label24.Text = "21  Is ALE Member a member of an Aggregated ALE Group?"
        '
        'chkIsMemberAleGroup
        '
        Me.chkIsMemberAleGroup.Location = New System.Drawing.Point(460, 386)
        Me.chkIsMemberAleGroup.Name = "chkIsMemberAleGroup"
        Me.chkIsMemberAleGroup.Size = New System.Drawing.Size(60, 18)
        Me.chkIsMemberAleGroup.TabIndex = 56
        Me.chkIsMemberAleGroup.Text = "Yes"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(10, 414)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(450, 14)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = "22  Certifications of Eligibility (select all that apply):"
        '
        'chkIsQualifyingOffer
        '
        Me.chkIsQualifyingOffer.Location = New System.Drawing.Point(30, 434)
        Me.chkIsQualifyingOffer.Name = "chkIsQualifyingOffer"
        Me.chkIsQualifyingOffer.Size = New System.Drawing.Size(220, 18)
        Me.chkIsQualifyingOffer.TabIndex = 58
        Me.chkIsQualifyingOffer.Text = "A. Qualifying Offer Method"
        '
        'chkIsSection4980h
        '
        Me.chkIsSection4980h.Location = New System.Drawing.Point(260, 434)
        Me.chkIsSection4980h.Name = "chkIsSection4980h"
        Me.chkIsSection4980h.Size = New System.Drawing.Size(240, 18)
        Me.chkIsSection4980h.TabIndex = 59
        Me.chkIsSection4980h.Text = "C. Section 4980H Transition Relief"
        '
        'chkIs98Percent
        '
        Me.chkIs98Percent.Location = New System.Drawing.Point(510, 434)
        Me.chkIs98Percent.Name = "chkIs98Percent"
        Me.chkIs98Percent.Size = New System.Drawing.Size(200, 18)
        Me.chkIs98Percent.TabIndex = 60
        Me.chkIs98Percent.Text = "D. 98% Offer Method"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.Location = New System.Drawing.Point(10, 6)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(400, 14)
        Me.Label26.TabIndex = 61
        Me.Label26.Text = "Part III   ALE Member Information - Monthly"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(130, 28)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(150, 42)
        Me.Label27.TabIndex = 62
        Me.Label27.Text = "(a) Minimum Essential Coverage Offer Indicator (Yes)"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(290, 28)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 42)
        Me.Label28.TabIndex = 63
        Me.Label28.Text = "(b) Full-Time Employee Count for ALE Member"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(420, 28)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 42)
        Me.Label29.TabIndex = 64
        Me.Label29.Text = "(c) Total Employee Count for ALE Member"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(550, 28)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(130, 42)
        Me.Label30.TabIndex = 65
        Me.Label30.Text = "(d) Aggregated Group Indicator (Yes)"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(690, 28)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(160, 42)
        Me.Label31.TabIndex = 66
        Me.Label31.Text = "(e) Section 4980H Transition Relief Indicator"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(10, 79)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(110, 14)
        Me.Label32.TabIndex = 67
        Me.Label32.Text = "23  All 12 months"
        '
        'chkP3AllMonthsEssentialOffer
        '
        Me.chkP3AllMonthsEssentialOffer.Location = New System.Drawing.Point(195, 79)
        Me.chkP3AllMonthsEssentialOffer.Name = "chkP3AllMonthsEssentialOffer"
        Me.chkP3AllMonthsEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3AllMonthsEssentialOffer.TabIndex = 68
        '
        'txtP3AllMonthsFullTimeCount
        '
        Me.txtP3AllMonthsFullTimeCount.Location = New System.Drawing.Point(290, 76)
        Me.txtP3AllMonthsFullTimeCount.MaxLength = 9
        Me.txtP3AllMonthsFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3AllMonthsFullTimeCount.Name = "txtP3AllMonthsFullTimeCount"
        Me.txtP3AllMonthsFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3AllMonthsFullTimeCount.TabIndex = 69
        '
        'txtP3AllMonthsTotalCount
        '
        Me.txtP3AllMonthsTotalCount.Location = New System.Drawing.Point(420, 76)
        Me.txtP3AllMonthsTotalCount.MaxLength = 9
        Me.txtP3AllMonthsTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3AllMonthsTotalCount.Name = "txtP3AllMonthsTotalCount"
        Me.txtP3AllMonthsTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3AllMonthsTotalCount.TabIndex = 70
        '
        'chkP3AllMonthsAggregatedGroup
        '
        Me.chkP3AllMonthsAggregatedGroup.Location = New System.Drawing.Point(605, 79)
        Me.chkP3AllMonthsAggregatedGroup.Name = "chkP3AllMonthsAggregatedGroup"
        Me.chkP3AllMonthsAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3AllMonthsAggregatedGroup.TabIndex = 71
        '
        'chkP3AllMonthsSection4980hRelief
        '
        Me.chkP3AllMonthsSection4980hRelief.Location = New System.Drawing.Point(760, 79)
        Me.chkP3AllMonthsSection4980hRelief.Name = "chkP3AllMonthsSection4980hRelief"
        Me.chkP3AllMonthsSection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3AllMonthsSection4980hRelief.TabIndex = 72
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(10, 107)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(110, 14)
        Me.Label33.TabIndex = 73
        Me.Label33.Text = "24  Jan"
        '
        'chkP3JanEssentialOffer
        '
        Me.chkP3JanEssentialOffer.Location = New System.Drawing.Point(195, 107)
        Me.chkP3JanEssentialOffer.Name = "chkP3JanEssentialOffer"
        Me.chkP3JanEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3JanEssentialOffer.TabIndex = 74
        '
        'txtP3JanFullTimeCount
        '
        Me.txtP3JanFullTimeCount.Location = New System.Drawing.Point(290, 104)
        Me.txtP3JanFullTimeCount.MaxLength = 9
        Me.txtP3JanFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3JanFullTimeCount.Name = "txtP3JanFullTimeCount"
        Me.txtP3JanFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3JanFullTimeCount.TabIndex = 75
        '
        'txtP3JanTotalCount
        '
        Me.txtP3JanTotalCount.Location = New System.Drawing.Point(420, 104)
        Me.txtP3JanTotalCount.MaxLength = 9
        Me.txtP3JanTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3JanTotalCount.Name = "txtP3JanTotalCount"
        Me.txtP3JanTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3JanTotalCount.TabIndex = 76
        '
        'chkP3JanAggregatedGroup
        '
        Me.chkP3JanAggregatedGroup.Location = New System.Drawing.Point(605, 107)
        Me.chkP3JanAggregatedGroup.Name = "chkP3JanAggregatedGroup"
        Me.chkP3JanAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3JanAggregatedGroup.TabIndex = 77
        '
        'chkP3JanSection4980hRelief
        '
        Me.chkP3JanSection4980hRelief.Location = New System.Drawing.Point(760, 107)
        Me.chkP3JanSection4980hRelief.Name = "chkP3JanSection4980hRelief"
        Me.chkP3JanSection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3JanSection4980hRelief.TabIndex = 78
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(10, 135)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(110, 14)
        Me.Label34.TabIndex = 79
        Me.Label34.Text = "25  Feb"
        '
        'chkP3FebEssentialOffer
        '
        Me.chkP3FebEssentialOffer.Location = New System.Drawing.Point(195, 135)
        Me.chkP3FebEssentialOffer.Name = "chkP3FebEssentialOffer"
        Me.chkP3FebEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3FebEssentialOffer.TabIndex = 80
        '
        'txtP3FebFullTimeCount
        '
        Me.txtP3FebFullTimeCount.Location = New System.Drawing.Point(290, 132)
        Me.txtP3FebFullTimeCount.MaxLength = 9
        Me.txtP3FebFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3FebFullTimeCount.Name = "txtP3FebFullTimeCount"
        Me.txtP3FebFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3FebFullTimeCount.TabIndex = 81
        '
        'txtP3FebTotalCount
        '
        Me.txtP3FebTotalCount.Location = New System.Drawing.Point(420, 132)
        Me.txtP3FebTotalCount.MaxLength = 9
        Me.txtP3FebTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3FebTotalCount.Name = "txtP3FebTotalCount"
        Me.txtP3FebTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3FebTotalCount.TabIndex = 82
        '
        'chkP3FebAggregatedGroup
        '
        Me.chkP3FebAggregatedGroup.Location = New System.Drawing.Point(605, 135)
        Me.chkP3FebAggregatedGroup.Name = "chkP3FebAggregatedGroup"
        Me.chkP3FebAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3FebAggregatedGroup.TabIndex = 83
        '
        'chkP3FebSection4980hRelief
        '
        Me.chkP3FebSection4980hRelief.Location = New System.Drawing.Point(760, 135)
        Me.chkP3FebSection4980hRelief.Name = "chkP3FebSection4980hRelief"
        Me.chkP3FebSection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3FebSection4980hRelief.TabIndex = 84
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(10, 163)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 14)
        Me.Label35.TabIndex = 85
        Me.Label35.Text = "26  Mar"
        '
        'chkP3MarEssentialOffer
        '
        Me.chkP3MarEssentialOffer.Location = New System.Drawing.Point(195, 163)
        Me.chkP3MarEssentialOffer.Name = "chkP3MarEssentialOffer"
        Me.chkP3MarEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3MarEssentialOffer.TabIndex = 86
        '
        'txtP3MarFullTimeCount
        '
        Me.txtP3MarFullTimeCount.Location = New System.Drawing.Point(290, 160)
        Me.txtP3MarFullTimeCount.MaxLength = 9
        Me.txtP3MarFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3MarFullTimeCount.Name = "txtP3MarFullTimeCount"
        Me.txtP3MarFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3MarFullTimeCount.TabIndex = 87
        '
        'txtP3MarTotalCount
        '
        Me.txtP3MarTotalCount.Location = New System.Drawing.Point(420, 160)
        Me.txtP3MarTotalCount.MaxLength = 9
        Me.txtP3MarTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3MarTotalCount.Name = "txtP3MarTotalCount"
        Me.txtP3MarTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3MarTotalCount.TabIndex = 88
        '
        'chkP3MarAggregatedGroup
        '
        Me.chkP3MarAggregatedGroup.Location = New System.Drawing.Point(605, 163)
        Me.chkP3MarAggregatedGroup.Name = "chkP3MarAggregatedGroup"
        Me.chkP3MarAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3MarAggregatedGroup.TabIndex = 89
        '
        'chkP3MarSection4980hRelief
        '
        Me.chkP3MarSection4980hRelief.Location = New System.Drawing.Point(760, 163)
        Me.chkP3MarSection4980hRelief.Name = "chkP3MarSection4980hRelief"
        Me.chkP3MarSection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3MarSection4980hRelief.TabIndex = 90
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(10, 191)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(110, 14)
        Me.Label36.TabIndex = 91
        Me.Label36.Text = "27  Apr"
        '
        'chkP3AprilEssentialOffer
        '
        Me.chkP3AprilEssentialOffer.Location = New System.Drawing.Point(195, 191)
        Me.chkP3AprilEssentialOffer.Name = "chkP3AprilEssentialOffer"
        Me.chkP3AprilEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3AprilEssentialOffer.TabIndex = 92
        '
        'txtP3AprilFullTimeCount
        '
        Me.txtP3AprilFullTimeCount.Location = New System.Drawing.Point(290, 188)
        Me.txtP3AprilFullTimeCount.MaxLength = 9
        Me.txtP3AprilFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3AprilFullTimeCount.Name = "txtP3AprilFullTimeCount"
        Me.txtP3AprilFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3AprilFullTimeCount.TabIndex = 93
        '
        'txtP3AprilTotalCount
        '
        Me.txtP3AprilTotalCount.Location = New System.Drawing.Point(420, 188)
        Me.txtP3AprilTotalCount.MaxLength = 9
        Me.txtP3AprilTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3AprilTotalCount.Name = "txtP3AprilTotalCount"
        Me.txtP3AprilTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3AprilTotalCount.TabIndex = 94
        '
        'chkP3AprilAggregatedGroup
        '
        Me.chkP3AprilAggregatedGroup.Location = New System.Drawing.Point(605, 191)
        Me.chkP3AprilAggregatedGroup.Name = "chkP3AprilAggregatedGroup"
        Me.chkP3AprilAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3AprilAggregatedGroup.TabIndex = 95
        '
        'chkP3AprilSection4980hRelief
        '
        Me.chkP3AprilSection4980hRelief.Location = New System.Drawing.Point(760, 191)
        Me.chkP3AprilSection4980hRelief.Name = "chkP3AprilSection4980hRelief"
        Me.chkP3AprilSection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3AprilSection4980hRelief.TabIndex = 96
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(10, 219)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(110, 14)
        Me.Label37.TabIndex = 97
        Me.Label37.Text = "28  May"
        '
        'chkP3MayEssentialOffer
        '
        Me.chkP3MayEssentialOffer.Location = New System.Drawing.Point(195, 219)
        Me.chkP3MayEssentialOffer.Name = "chkP3MayEssentialOffer"
        Me.chkP3MayEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3MayEssentialOffer.TabIndex = 98
        '
        'txtP3MayFullTimeCount
        '
        Me.txtP3MayFullTimeCount.Location = New System.Drawing.Point(290, 216)
        Me.txtP3MayFullTimeCount.MaxLength = 9
        Me.txtP3MayFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3MayFullTimeCount.Name = "txtP3MayFullTimeCount"
        Me.txtP3MayFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3MayFullTimeCount.TabIndex = 99
        '
        'txtP3MayTotalCount
        '
        Me.txtP3MayTotalCount.Location = New System.Drawing.Point(420, 216)
        Me.txtP3MayTotalCount.MaxLength = 9
        Me.txtP3MayTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3MayTotalCount.Name = "txtP3MayTotalCount"
        Me.txtP3MayTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3MayTotalCount.TabIndex = 100
        '
        'chkP3MayAggregatedGroup
        '
        Me.chkP3MayAggregatedGroup.Location = New System.Drawing.Point(605, 219)
        Me.chkP3MayAggregatedGroup.Name = "chkP3MayAggregatedGroup"
        Me.chkP3MayAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3MayAggregatedGroup.TabIndex = 101
        '
        'chkP3MaySection4980hRelief
        '
        Me.chkP3MaySection4980hRelief.Location = New System.Drawing.Point(760, 219)
        Me.chkP3MaySection4980hRelief.Name = "chkP3MaySection4980hRelief"
        Me.chkP3MaySection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3MaySection4980hRelief.TabIndex = 102
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(10, 247)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(110, 14)
        Me.Label38.TabIndex = 103
        Me.Label38.Text = "29  June"
        '
        'chkP3JuneEssentialOffer
        '
        Me.chkP3JuneEssentialOffer.Location = New System.Drawing.Point(195, 247)
        Me.chkP3JuneEssentialOffer.Name = "chkP3JuneEssentialOffer"
        Me.chkP3JuneEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3JuneEssentialOffer.TabIndex = 104
        '
        'txtP3JuneFullTimeCount
        '
        Me.txtP3JuneFullTimeCount.Location = New System.Drawing.Point(290, 244)
        Me.txtP3JuneFullTimeCount.MaxLength = 9
        Me.txtP3JuneFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3JuneFullTimeCount.Name = "txtP3JuneFullTimeCount"
        Me.txtP3JuneFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3JuneFullTimeCount.TabIndex = 105
        '
        'txtP3JuneTotalCount
        '
        Me.txtP3JuneTotalCount.Location = New System.Drawing.Point(420, 244)
        Me.txtP3JuneTotalCount.MaxLength = 9
        Me.txtP3JuneTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3JuneTotalCount.Name = "txtP3JuneTotalCount"
        Me.txtP3JuneTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3JuneTotalCount.TabIndex = 106
        '
        'chkP3JuneAggregatedGroup
        '
        Me.chkP3JuneAggregatedGroup.Location = New System.Drawing.Point(605, 247)
        Me.chkP3JuneAggregatedGroup.Name = "chkP3JuneAggregatedGroup"
        Me.chkP3JuneAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3JuneAggregatedGroup.TabIndex = 107
        '
        'chkP3JuneSection4980hRelief
        '
        Me.chkP3JuneSection4980hRelief.Location = New System.Drawing.Point(760, 247)
        Me.chkP3JuneSection4980hRelief.Name = "chkP3JuneSection4980hRelief"
        Me.chkP3JuneSection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3JuneSection4980hRelief.TabIndex = 108
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(10, 275)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(110, 14)
        Me.Label39.TabIndex = 109
        Me.Label39.Text = "30  July"
        '
        'chkP3JulyEssentialOffer
        '
        Me.chkP3JulyEssentialOffer.Location = New System.Drawing.Point(195, 275)
        Me.chkP3JulyEssentialOffer.Name = "chkP3JulyEssentialOffer"
        Me.chkP3JulyEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3JulyEssentialOffer.TabIndex = 110
        '
        'txtP3JulyFullTimeCount
        '
        Me.txtP3JulyFullTimeCount.Location = New System.Drawing.Point(290, 272)
        Me.txtP3JulyFullTimeCount.MaxLength = 9
        Me.txtP3JulyFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3JulyFullTimeCount.Name = "txtP3JulyFullTimeCount"
        Me.txtP3JulyFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3JulyFullTimeCount.TabIndex = 111
        '
        'txtP3JulyTotalCount
        '
        Me.txtP3JulyTotalCount.Location = New System.Drawing.Point(420, 272)
        Me.txtP3JulyTotalCount.MaxLength = 9
        Me.txtP3JulyTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3JulyTotalCount.Name = "txtP3JulyTotalCount"
        Me.txtP3JulyTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3JulyTotalCount.TabIndex = 112
        '
        'chkP3JulyAggregatedGroup
        '
        Me.chkP3JulyAggregatedGroup.Location = New System.Drawing.Point(605, 275)
        Me.chkP3JulyAggregatedGroup.Name = "chkP3JulyAggregatedGroup"
        Me.chkP3JulyAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3JulyAggregatedGroup.TabIndex = 113
        '
        'chkP3JulySection4980hRelief
        '
        Me.chkP3JulySection4980hRelief.Location = New System.Drawing.Point(760, 275)
        Me.chkP3JulySection4980hRelief.Name = "chkP3JulySection4980hRelief"
        Me.chkP3JulySection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3JulySection4980hRelief.TabIndex = 114
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(10, 303)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(110, 14)
        Me.Label40.TabIndex = 115
        Me.Label40.Text = "31  Aug"
        '
        'chkP3AugEssentialOffer
        '
        Me.chkP3AugEssentialOffer.Location = New System.Drawing.Point(195, 303)
        Me.chkP3AugEssentialOffer.Name = "chkP3AugEssentialOffer"
        Me.chkP3AugEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3AugEssentialOffer.TabIndex = 116
        '
        'txtP3AugFullTimeCount
        '
        Me.txtP3AugFullTimeCount.Location = New System.Drawing.Point(290, 300)
        Me.txtP3AugFullTimeCount.MaxLength = 9
        Me.txtP3AugFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3AugFullTimeCount.Name = "txtP3AugFullTimeCount"
        Me.txtP3AugFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3AugFullTimeCount.TabIndex = 117
        '
        'txtP3AugTotalCount
        '
        Me.txtP3AugTotalCount.Location = New System.Drawing.Point(420, 300)
        Me.txtP3AugTotalCount.MaxLength = 9
        Me.txtP3AugTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3AugTotalCount.Name = "txtP3AugTotalCount"
        Me.txtP3AugTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3AugTotalCount.TabIndex = 118
        '
        'chkP3AugAggregatedGroup
        '
        Me.chkP3AugAggregatedGroup.Location = New System.Drawing.Point(605, 303)
        Me.chkP3AugAggregatedGroup.Name = "chkP3AugAggregatedGroup"
        Me.chkP3AugAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3AugAggregatedGroup.TabIndex = 119
        '
        'chkP3AugSection4980hRelief
        '
        Me.chkP3AugSection4980hRelief.Location = New System.Drawing.Point(760, 303)
        Me.chkP3AugSection4980hRelief.Name = "chkP3AugSection4980hRelief"
        Me.chkP3AugSection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3AugSection4980hRelief.TabIndex = 120
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(10, 331)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(110, 14)
        Me.Label41.TabIndex = 121
        Me.Label41.Text = "32  Sept"
        '
        'chkP3SepEssentialOffer
        '
        Me.chkP3SepEssentialOffer.Location = New System.Drawing.Point(195, 331)
        Me.chkP3SepEssentialOffer.Name = "chkP3SepEssentialOffer"
        Me.chkP3SepEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3SepEssentialOffer.TabIndex = 122
        '
        'txtP3SepFullTimeCount
        '
        Me.txtP3SepFullTimeCount.Location = New System.Drawing.Point(290, 328)
        Me.txtP3SepFullTimeCount.MaxLength = 9
        Me.txtP3SepFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3SepFullTimeCount.Name = "txtP3SepFullTimeCount"
        Me.txtP3SepFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3SepFullTimeCount.TabIndex = 123
        '
        'txtP3SepTotalCount
        '
        Me.txtP3SepTotalCount.Location = New System.Drawing.Point(420, 328)
        Me.txtP3SepTotalCount.MaxLength = 9
        Me.txtP3SepTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3SepTotalCount.Name = "txtP3SepTotalCount"
        Me.txtP3SepTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3SepTotalCount.TabIndex = 124
        '
        'chkP3SepAggregatedGroup
        '
        Me.chkP3SepAggregatedGroup.Location = New System.Drawing.Point(605, 331)
        Me.chkP3SepAggregatedGroup.Name = "chkP3SepAggregatedGroup"
        Me.chkP3SepAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3SepAggregatedGroup.TabIndex = 125
        '
        'chkP3SepSection4980hRelief
        '
        Me.chkP3SepSection4980hRelief.Location = New System.Drawing.Point(760, 331)
        Me.chkP3SepSection4980hRelief.Name = "chkP3SepSection4980hRelief"
        Me.chkP3SepSection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3SepSection4980hRelief.TabIndex = 126
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(10, 359)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(110, 14)
        Me.Label42.TabIndex = 127
        Me.Label42.Text = "33  Oct"
        '
        'chkP3OctEssentialOffer
        '
        Me.chkP3OctEssentialOffer.Location = New System.Drawing.Point(195, 359)
        Me.chkP3OctEssentialOffer.Name = "chkP3OctEssentialOffer"
        Me.chkP3OctEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3OctEssentialOffer.TabIndex = 128
        '
        'txtP3OctFullTimeCount
        '
        Me.txtP3OctFullTimeCount.Location = New System.Drawing.Point(290, 356)
        Me.txtP3OctFullTimeCount.MaxLength = 9
        Me.txtP3OctFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3OctFullTimeCount.Name = "txtP3OctFullTimeCount"
        Me.txtP3OctFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3OctFullTimeCount.TabIndex = 129
        '
        'txtP3OctTotalCount
        '
        Me.txtP3OctTotalCount.Location = New System.Drawing.Point(420, 356)
        Me.txtP3OctTotalCount.MaxLength = 9
        Me.txtP3OctTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3OctTotalCount.Name = "txtP3OctTotalCount"
        Me.txtP3OctTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3OctTotalCount.TabIndex = 130
        '
        'chkP3OctAggregatedGroup
        '
        Me.chkP3OctAggregatedGroup.Location = New System.Drawing.Point(605, 359)
        Me.chkP3OctAggregatedGroup.Name = "chkP3OctAggregatedGroup"
        Me.chkP3OctAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3OctAggregatedGroup.TabIndex = 131
        '
        'chkP3OctSection4980hRelief
        '
        Me.chkP3OctSection4980hRelief.Location = New System.Drawing.Point(760, 359)
        Me.chkP3OctSection4980hRelief.Name = "chkP3OctSection4980hRelief"
        Me.chkP3OctSection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3OctSection4980hRelief.TabIndex = 132
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(10, 387)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(110, 14)
        Me.Label43.TabIndex = 133
        Me.Label43.Text = "34  Nov"
        '
        'chkP3NovEssentialOffer
        '
        Me.chkP3NovEssentialOffer.Location = New System.Drawing.Point(195, 387)
        Me.chkP3NovEssentialOffer.Name = "chkP3NovEssentialOffer"
        Me.chkP3NovEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3NovEssentialOffer.TabIndex = 134
        '
        'txtP3NovFullTimeCount
        '
        Me.txtP3NovFullTimeCount.Location = New System.Drawing.Point(290, 384)
        Me.txtP3NovFullTimeCount.MaxLength = 9
        Me.txtP3NovFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3NovFullTimeCount.Name = "txtP3NovFullTimeCount"
        Me.txtP3NovFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3NovFullTimeCount.TabIndex = 135
        '
        'txtP3NovTotalCount
        '
        Me.txtP3NovTotalCount.Location = New System.Drawing.Point(420, 384)
        Me.txtP3NovTotalCount.MaxLength = 9
        Me.txtP3NovTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3NovTotalCount.Name = "txtP3NovTotalCount"
        Me.txtP3NovTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3NovTotalCount.TabIndex = 136
        '
        'chkP3NovAggregatedGroup
        '
        Me.chkP3NovAggregatedGroup.Location = New System.Drawing.Point(605, 387)
        Me.chkP3NovAggregatedGroup.Name = "chkP3NovAggregatedGroup"
        Me.chkP3NovAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3NovAggregatedGroup.TabIndex = 137
        '
        'chkP3NovSection4980hRelief
        '
        Me.chkP3NovSection4980hRelief.Location = New System.Drawing.Point(760, 387)
        Me.chkP3NovSection4980hRelief.Name = "chkP3NovSection4980hRelief"
        Me.chkP3NovSection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3NovSection4980hRelief.TabIndex = 138
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(10, 415)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(110, 14)
        Me.Label44.TabIndex = 139
        Me.Label44.Text = "35  Dec"
        '
        'chkP3DecEssentialOffer
        '
        Me.chkP3DecEssentialOffer.Location = New System.Drawing.Point(195, 415)
        Me.chkP3DecEssentialOffer.Name = "chkP3DecEssentialOffer"
        Me.chkP3DecEssentialOffer.Size = New System.Drawing.Size(15, 14)
        Me.chkP3DecEssentialOffer.TabIndex = 140
        '
        'txtP3DecFullTimeCount
        '
        Me.txtP3DecFullTimeCount.Location = New System.Drawing.Point(290, 412)
        Me.txtP3DecFullTimeCount.MaxLength = 9
        Me.txtP3DecFullTimeCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3DecFullTimeCount.Name = "txtP3DecFullTimeCount"
        Me.txtP3DecFullTimeCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3DecFullTimeCount.TabIndex = 141
        '
        'txtP3DecTotalCount
        '
        Me.txtP3DecTotalCount.Location = New System.Drawing.Point(420, 412)
        Me.txtP3DecTotalCount.MaxLength = 9
        Me.txtP3DecTotalCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtP3DecTotalCount.Name = "txtP3DecTotalCount"
        Me.txtP3DecTotalCount.Size = New System.Drawing.Size(100, 20)
        Me.txtP3DecTotalCount.TabIndex = 142
        '
        'chkP3DecAggregatedGroup
        '
        Me.chkP3DecAggregatedGroup.Location = New System.Drawing.Point(605, 415)
        Me.chkP3DecAggregatedGroup.Name = "chkP3DecAggregatedGroup"
        Me.chkP3DecAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.chkP3DecAggregatedGroup.TabIndex = 143
        '
        'chkP3DecSection4980hRelief
        '
        Me.chkP3DecSection4980hRelief.Location = New System.Drawing.Point(760, 415)
        Me.chkP3DecSection4980hRelief.Name = "chkP3DecSection4980hRelief"
        Me.chkP3DecSection4980hRelief.Size = New System.Drawing.Size(15, 14)
        Me.chkP3DecSection4980hRelief.TabIndex = 144
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label45.Location = New System.Drawing.Point(10, 6)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(500, 14)
        Me.Label45.TabIndex = 145
        Me.Label45.Text = "Part IV   Other ALE Members of Aggregated ALE Group"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(40, 28)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(300, 14)
        Me.Label46.TabIndex = 146
        Me.Label46.Text = "Name"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(350, 28)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(120, 14)
        Me.Label47.TabIndex = 147
        Me.Label47.Text = "EIN"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(10, 49)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(28, 14)
        Me.Label48.TabIndex = 148
        Me.Label48.Text = "36"
        '
        'txtP4L36Name
        '
        Me.txtP4L36Name.Location = New System.Drawing.Point(40, 46)
        Me.txtP4L36Name.MaxLength = 40
        Me.txtP4L36Name.Name = "txtP4L36Name"
        Me.txtP4L36Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L36Name.TabIndex = 149
        '
        'txtP4L36Ein
        '
        Me.txtP4L36Ein.Location = New System.Drawing.Point(350, 46)
        Me.txtP4L36Ein.MaxLength = 10
        Me.txtP4L36Ein.Name = "txtP4L36Ein"
        Me.txtP4L36Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L36Ein.TabIndex = 150
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(10, 77)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(28, 14)
        Me.Label49.TabIndex = 151
        Me.Label49.Text = "37"
        '
        'txtP4L37Name
        '
        Me.txtP4L37Name.Location = New System.Drawing.Point(40, 74)
        Me.txtP4L37Name.MaxLength = 40
        Me.txtP4L37Name.Name = "txtP4L37Name"
        Me.txtP4L37Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L37Name.TabIndex = 152
        '
        'txtP4L37Ein
        '
        Me.txtP4L37Ein.Location = New System.Drawing.Point(350, 74)
        Me.txtP4L37Ein.MaxLength = 10
        Me.txtP4L37Ein.Name = "txtP4L37Ein"
        Me.txtP4L37Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L37Ein.TabIndex = 153
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(10, 105)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(28, 14)
        Me.Label50.TabIndex = 154
        Me.Label50.Text = "38"
        '
        'txtP4L38Name
        '
        Me.txtP4L38Name.Location = New System.Drawing.Point(40, 102)
        Me.txtP4L38Name.MaxLength = 40
        Me.txtP4L38Name.Name = "txtP4L38Name"
        Me.txtP4L38Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L38Name.TabIndex = 155
        '
        'txtP4L38Ein
        '
        Me.txtP4L38Ein.Location = New System.Drawing.Point(350, 102)
        Me.txtP4L38Ein.MaxLength = 10
        Me.txtP4L38Ein.Name = "txtP4L38Ein"
        Me.txtP4L38Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L38Ein.TabIndex = 156
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(10, 133)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(28, 14)
        Me.Label51.TabIndex = 157
        Me.Label51.Text = "39"
        '
        'txtP4L39Name
        '
        Me.txtP4L39Name.Location = New System.Drawing.Point(40, 130)
        Me.txtP4L39Name.MaxLength = 40
        Me.txtP4L39Name.Name = "txtP4L39Name"
        Me.txtP4L39Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L39Name.TabIndex = 158
        '
        'txtP4L39Ein
        '
        Me.txtP4L39Ein.Location = New System.Drawing.Point(350, 130)
        Me.txtP4L39Ein.MaxLength = 10
        Me.txtP4L39Ein.Name = "txtP4L39Ein"
        Me.txtP4L39Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L39Ein.TabIndex = 159
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(10, 161)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(28, 14)
        Me.Label52.TabIndex = 160
        Me.Label52.Text = "40"
        '
        'txtP4L40Name
        '
        Me.txtP4L40Name.Location = New System.Drawing.Point(40, 158)
        Me.txtP4L40Name.MaxLength = 40
        Me.txtP4L40Name.Name = "txtP4L40Name"
        Me.txtP4L40Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L40Name.TabIndex = 161
        '
        'txtP4L40Ein
        '
        Me.txtP4L40Ein.Location = New System.Drawing.Point(350, 158)
        Me.txtP4L40Ein.MaxLength = 10
        Me.txtP4L40Ein.Name = "txtP4L40Ein"
        Me.txtP4L40Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L40Ein.TabIndex = 162
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(10, 189)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(28, 14)
        Me.Label53.TabIndex = 163
        Me.Label53.Text = "41"
        '
        'txtP4L41Name
        '
        Me.txtP4L41Name.Location = New System.Drawing.Point(40, 186)
        Me.txtP4L41Name.MaxLength = 40
        Me.txtP4L41Name.Name = "txtP4L41Name"
        Me.txtP4L41Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L41Name.TabIndex = 164
        '
        'txtP4L41Ein
        '
        Me.txtP4L41Ein.Location = New System.Drawing.Point(350, 186)
        Me.txtP4L41Ein.MaxLength = 10
        Me.txtP4L41Ein.Name = "txtP4L41Ein"
        Me.txtP4L41Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L41Ein.TabIndex = 165
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(10, 217)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(28, 14)
        Me.Label54.TabIndex = 166
        Me.Label54.Text = "42"
        '
        'txtP4L42Name
        '
        Me.txtP4L42Name.Location = New System.Drawing.Point(40, 214)
        Me.txtP4L42Name.MaxLength = 40
        Me.txtP4L42Name.Name = "txtP4L42Name"
        Me.txtP4L42Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L42Name.TabIndex = 167
        '
        'txtP4L42Ein
        '
        Me.txtP4L42Ein.Location = New System.Drawing.Point(350, 214)
        Me.txtP4L42Ein.MaxLength = 10
        Me.txtP4L42Ein.Name = "txtP4L42Ein"
        Me.txtP4L42Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L42Ein.TabIndex = 168
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(10, 245)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(28, 14)
        Me.Label55.TabIndex = 169
        Me.Label55.Text = "43"
        '
        'txtP4L43Name
        '
        Me.txtP4L43Name.Location = New System.Drawing.Point(40, 242)
        Me.txtP4L43Name.MaxLength = 40
        Me.txtP4L43Name.Name = "txtP4L43Name"
        Me.txtP4L43Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L43Name.TabIndex = 170
        '
        'txtP4L43Ein
        '
        Me.txtP4L43Ein.Location = New System.Drawing.Point(350, 242)
        Me.txtP4L43Ein.MaxLength = 10
        Me.txtP4L43Ein.Name = "txtP4L43Ein"
        Me.txtP4L43Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L43Ein.TabIndex = 171
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(10, 273)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(28, 14)
        Me.Label56.TabIndex = 172
        Me.Label56.Text = "44"
        '
        'txtP4L44Name
        '
        Me.txtP4L44Name.Location = New System.Drawing.Point(40, 270)
        Me.txtP4L44Name.MaxLength = 40
        Me.txtP4L44Name.Name = "txtP4L44Name"
        Me.txtP4L44Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L44Name.TabIndex = 173
        '
        'txtP4L44Ein
        '
        Me.txtP4L44Ein.Location = New System.Drawing.Point(350, 270)
        Me.txtP4L44Ein.MaxLength = 10
        Me.txtP4L44Ein.Name = "txtP4L44Ein"
        Me.txtP4L44Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L44Ein.TabIndex = 174
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(10, 301)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(28, 14)
        Me.Label57.TabIndex = 175
        Me.Label57.Text = "45"
        '
        'txtP4L45Name
        '
        Me.txtP4L45Name.Location = New System.Drawing.Point(40, 298)
        Me.txtP4L45Name.MaxLength = 40
        Me.txtP4L45Name.Name = "txtP4L45Name"
        Me.txtP4L45Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L45Name.TabIndex = 176
        '
        'txtP4L45Ein
        '
        Me.txtP4L45Ein.Location = New System.Drawing.Point(350, 298)
        Me.txtP4L45Ein.MaxLength = 10
        Me.txtP4L45Ein.Name = "txtP4L45Ein"
        Me.txtP4L45Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L45Ein.TabIndex = 177
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(10, 329)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(28, 14)
        Me.Label58.TabIndex = 178
        Me.Label58.Text = "46"
        '
        'txtP4L46Name
        '
        Me.txtP4L46Name.Location = New System.Drawing.Point(40, 326)
        Me.txtP4L46Name.MaxLength = 40
        Me.txtP4L46Name.Name = "txtP4L46Name"
        Me.txtP4L46Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L46Name.TabIndex = 179
        '
        'txtP4L46Ein
        '
        Me.txtP4L46Ein.Location = New System.Drawing.Point(350, 326)
        Me.txtP4L46Ein.MaxLength = 10
        Me.txtP4L46Ein.Name = "txtP4L46Ein"
        Me.txtP4L46Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L46Ein.TabIndex = 180
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(10, 357)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(28, 14)
        Me.Label59.TabIndex = 181
        Me.Label59.Text = "47"
        '
        'txtP4L47Name
        '
        Me.txtP4L47Name.Location = New System.Drawing.Point(40, 354)
        Me.txtP4L47Name.MaxLength = 40
        Me.txtP4L47Name.Name = "txtP4L47Name"
        Me.txtP4L47Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L47Name.TabIndex = 182
        '
        'txtP4L47Ein
        '
        Me.txtP4L47Ein.Location = New System.Drawing.Point(350, 354)
        Me.txtP4L47Ein.MaxLength = 10
        Me.txtP4L47Ein.Name = "txtP4L47Ein"
        Me.txtP4L47Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L47Ein.TabIndex = 183
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(10, 385)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(28, 14)
        Me.Label60.TabIndex = 184
        Me.Label60.Text = "48"
        '
        'txtP4L48Name
        '
        Me.txtP4L48Name.Location = New System.Drawing.Point(40, 382)
        Me.txtP4L48Name.MaxLength = 40
        Me.txtP4L48Name.Name = "txtP4L48Name"
        Me.txtP4L48Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L48Name.TabIndex = 185
        '
        'txtP4L48Ein
        '
        Me.txtP4L48Ein.Location = New System.Drawing.Point(350, 382)
        Me.txtP4L48Ein.MaxLength = 10
        Me.txtP4L48Ein.Name = "txtP4L48Ein"
        Me.txtP4L48Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L48Ein.TabIndex = 186
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(10, 413)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(28, 14)
        Me.Label61.TabIndex = 187
        Me.Label61.Text = "49"
        '
        'txtP4L49Name
        '
        Me.txtP4L49Name.Location = New System.Drawing.Point(40, 410)
        Me.txtP4L49Name.MaxLength = 40
        Me.txtP4L49Name.Name = "txtP4L49Name"
        Me.txtP4L49Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L49Name.TabIndex = 188
        '
        'txtP4L49Ein
        '
        Me.txtP4L49Ein.Location = New System.Drawing.Point(350, 410)
        Me.txtP4L49Ein.MaxLength = 10
        Me.txtP4L49Ein.Name = "txtP4L49Ein"
        Me.txtP4L49Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L49Ein.TabIndex = 189
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(10, 441)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(28, 14)
        Me.Label62.TabIndex = 190
        Me.Label62.Text = "50"
        '
        'txtP4L50Name
        '
        Me.txtP4L50Name.Location = New System.Drawing.Point(40, 438)
        Me.txtP4L50Name.MaxLength = 40
        Me.txtP4L50Name.Name = "txtP4L50Name"
        Me.txtP4L50Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L50Name.TabIndex = 191
        '
        'txtP4L50Ein
        '
        Me.txtP4L50Ein.Location = New System.Drawing.Point(350, 438)
        Me.txtP4L50Ein.MaxLength = 10
        Me.txtP4L50Ein.Name = "txtP4L50Ein"
        Me.txtP4L50Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L50Ein.TabIndex = 192
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(520, 28)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(300, 14)
        Me.Label63.TabIndex = 193
        Me.Label63.Text = "Name"
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(830, 28)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(120, 14)
        Me.Label64.TabIndex = 194
        Me.Label64.Text = "EIN"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(490, 49)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(28, 14)
        Me.Label65.TabIndex = 195
        Me.Label65.Text = "51"
        '
        'txtP4L51Name
        '
        Me.txtP4L51Name.Location = New System.Drawing.Point(520, 46)
        Me.txtP4L51Name.MaxLength = 40
        Me.txtP4L51Name.Name = "txtP4L51Name"
        Me.txtP4L51Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L51Name.TabIndex = 196
        '
        'txtP4L51Ein
        '
        Me.txtP4L51Ein.Location = New System.Drawing.Point(830, 46)
        Me.txtP4L51Ein.MaxLength = 10
        Me.txtP4L51Ein.Name = "txtP4L51Ein"
        Me.txtP4L51Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L51Ein.TabIndex = 197
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(490, 77)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(28, 14)
        Me.Label66.TabIndex = 198
        Me.Label66.Text = "52"
        '
        'txtP4L52Name
        '
        Me.txtP4L52Name.Location = New System.Drawing.Point(520, 74)
        Me.txtP4L52Name.MaxLength = 40
        Me.txtP4L52Name.Name = "txtP4L52Name"
        Me.txtP4L52Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L52Name.TabIndex = 199
        '
        'txtP4L52Ein
        '
        Me.txtP4L52Ein.Location = New System.Drawing.Point(830, 74)
        Me.txtP4L52Ein.MaxLength = 10
        Me.txtP4L52Ein.Name = "txtP4L52Ein"
        Me.txtP4L52Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L52Ein.TabIndex = 200
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(490, 105)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(28, 14)
        Me.Label67.TabIndex = 201
        Me.Label67.Text = "53"
        '
        'txtP4L53Name
        '
        Me.txtP4L53Name.Location = New System.Drawing.Point(520, 102)
        Me.txtP4L53Name.MaxLength = 40
        Me.txtP4L53Name.Name = "txtP4L53Name"
        Me.txtP4L53Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L53Name.TabIndex = 202
        '
        'txtP4L53Ein
        '
        Me.txtP4L53Ein.Location = New System.Drawing.Point(830, 102)
        Me.txtP4L53Ein.MaxLength = 10
        Me.txtP4L53Ein.Name = "txtP4L53Ein"
        Me.txtP4L53Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L53Ein.TabIndex = 203
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(490, 133)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(28, 14)
        Me.Label68.TabIndex = 204
        Me.Label68.Text = "54"
        '
        'txtP4L54Name
        '
        Me.txtP4L54Name.Location = New System.Drawing.Point(520, 130)
        Me.txtP4L54Name.MaxLength = 40
        Me.txtP4L54Name.Name = "txtP4L54Name"
        Me.txtP4L54Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L54Name.TabIndex = 205
        '
        'txtP4L54Ein
        '
        Me.txtP4L54Ein.Location = New System.Drawing.Point(830, 130)
        Me.txtP4L54Ein.MaxLength = 10
        Me.txtP4L54Ein.Name = "txtP4L54Ein"
        Me.txtP4L54Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L54Ein.TabIndex = 206
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(490, 161)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(28, 14)
        Me.Label69.TabIndex = 207
        Me.Label69.Text = "55"
        '
        'txtP4L55Name
        '
        Me.txtP4L55Name.Location = New System.Drawing.Point(520, 158)
        Me.txtP4L55Name.MaxLength = 40
        Me.txtP4L55Name.Name = "txtP4L55Name"
        Me.txtP4L55Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L55Name.TabIndex = 208
        '
        'txtP4L55Ein
        '
        Me.txtP4L55Ein.Location = New System.Drawing.Point(830, 158)
        Me.txtP4L55Ein.MaxLength = 10
        Me.txtP4L55Ein.Name = "txtP4L55Ein"
        Me.txtP4L55Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L55Ein.TabIndex = 209
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(490, 189)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(28, 14)
        Me.Label70.TabIndex = 210
        Me.Label70.Text = "56"
        '
        'txtP4L56Name
        '
        Me.txtP4L56Name.Location = New System.Drawing.Point(520, 186)
        Me.txtP4L56Name.MaxLength = 40
        Me.txtP4L56Name.Name = "txtP4L56Name"
        Me.txtP4L56Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L56Name.TabIndex = 211
        '
        'txtP4L56Ein
        '
        Me.txtP4L56Ein.Location = New System.Drawing.Point(830, 186)
        Me.txtP4L56Ein.MaxLength = 10
        Me.txtP4L56Ein.Name = "txtP4L56Ein"
        Me.txtP4L56Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L56Ein.TabIndex = 212
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(490, 217)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(28, 14)
        Me.Label71.TabIndex = 213
        Me.Label71.Text = "57"
        '
        'txtP4L57Name
        '
        Me.txtP4L57Name.Location = New System.Drawing.Point(520, 214)
        Me.txtP4L57Name.MaxLength = 40
        Me.txtP4L57Name.Name = "txtP4L57Name"
        Me.txtP4L57Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L57Name.TabIndex = 214
        '
        'txtP4L57Ein
        '
        Me.txtP4L57Ein.Location = New System.Drawing.Point(830, 214)
        Me.txtP4L57Ein.MaxLength = 10
        Me.txtP4L57Ein.Name = "txtP4L57Ein"
        Me.txtP4L57Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L57Ein.TabIndex = 215
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(490, 245)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(28, 14)
        Me.Label72.TabIndex = 216
        Me.Label72.Text = "58"
        '
        'txtP4L58Name
        '
        Me.txtP4L58Name.Location = New System.Drawing.Point(520, 242)
        Me.txtP4L58Name.MaxLength = 40
        Me.txtP4L58Name.Name = "txtP4L58Name"
        Me.txtP4L58Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L58Name.TabIndex = 217
        '
        'txtP4L58Ein
        '
        Me.txtP4L58Ein.Location = New System.Drawing.Point(830, 242)
        Me.txtP4L58Ein.MaxLength = 10
        Me.txtP4L58Ein.Name = "txtP4L58Ein"
        Me.txtP4L58Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L58Ein.TabIndex = 218
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(490, 273)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(28, 14)
        Me.Label73.TabIndex = 219
        Me.Label73.Text = "59"
        '
        'txtP4L59Name
        '
        Me.txtP4L59Name.Location = New System.Drawing.Point(520, 270)
        Me.txtP4L59Name.MaxLength = 40
        Me.txtP4L59Name.Name = "txtP4L59Name"
        Me.txtP4L59Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L59Name.TabIndex = 220
        '
        'txtP4L59Ein
        '
        Me.txtP4L59Ein.Location = New System.Drawing.Point(830, 270)
        Me.txtP4L59Ein.MaxLength = 10
        Me.txtP4L59Ein.Name = "txtP4L59Ein"
        Me.txtP4L59Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L59Ein.TabIndex = 221
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(490, 301)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(28, 14)
        Me.Label74.TabIndex = 222
        Me.Label74.Text = "60"
        '
        'txtP4L60Name
        '
        Me.txtP4L60Name.Location = New System.Drawing.Point(520, 298)
        Me.txtP4L60Name.MaxLength = 40
        Me.txtP4L60Name.Name = "txtP4L60Name"
        Me.txtP4L60Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L60Name.TabIndex = 223
        '
        'txtP4L60Ein
        '
        Me.txtP4L60Ein.Location = New System.Drawing.Point(830, 298)
        Me.txtP4L60Ein.MaxLength = 10
        Me.txtP4L60Ein.Name = "txtP4L60Ein"
        Me.txtP4L60Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L60Ein.TabIndex = 224
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(490, 329)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(28, 14)
        Me.Label75.TabIndex = 225
        Me.Label75.Text = "61"
        '
        'txtP4L61Name
        '
        Me.txtP4L61Name.Location = New System.Drawing.Point(520, 326)
        Me.txtP4L61Name.MaxLength = 40
        Me.txtP4L61Name.Name = "txtP4L61Name"
        Me.txtP4L61Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L61Name.TabIndex = 226
        '
        'txtP4L61Ein
        '
        Me.txtP4L61Ein.Location = New System.Drawing.Point(830, 326)
        Me.txtP4L61Ein.MaxLength = 10
        Me.txtP4L61Ein.Name = "txtP4L61Ein"
        Me.txtP4L61Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L61Ein.TabIndex = 227
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(490, 357)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(28, 14)
        Me.Label76.TabIndex = 228
        Me.Label76.Text = "62"
        '
        'txtP4L62Name
        '
        Me.txtP4L62Name.Location = New System.Drawing.Point(520, 354)
        Me.txtP4L62Name.MaxLength = 40
        Me.txtP4L62Name.Name = "txtP4L62Name"
        Me.txtP4L62Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L62Name.TabIndex = 229
        '
        'txtP4L62Ein
        '
        Me.txtP4L62Ein.Location = New System.Drawing.Point(830, 354)
        Me.txtP4L62Ein.MaxLength = 10
        Me.txtP4L62Ein.Name = "txtP4L62Ein"
        Me.txtP4L62Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L62Ein.TabIndex = 230
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(490, 385)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(28, 14)
        Me.Label77.TabIndex = 231
        Me.Label77.Text = "63"
        '
        'txtP4L63Name
        '
        Me.txtP4L63Name.Location = New System.Drawing.Point(520, 382)
        Me.txtP4L63Name.MaxLength = 40
        Me.txtP4L63Name.Name = "txtP4L63Name"
        Me.txtP4L63Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L63Name.TabIndex = 232
        '
        'txtP4L63Ein
        '
        Me.txtP4L63Ein.Location = New System.Drawing.Point(830, 382)
        Me.txtP4L63Ein.MaxLength = 10
        Me.txtP4L63Ein.Name = "txtP4L63Ein"
        Me.txtP4L63Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L63Ein.TabIndex = 233
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(490, 413)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(28, 14)
        Me.Label78.TabIndex = 234
        Me.Label78.Text = "64"
        '
        'txtP4L64Name
        '
        Me.txtP4L64Name.Location = New System.Drawing.Point(520, 410)
        Me.txtP4L64Name.MaxLength = 40
        Me.txtP4L64Name.Name = "txtP4L64Name"
        Me.txtP4L64Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L64Name.TabIndex = 235
        '
        'txtP4L64Ein
        '
        Me.txtP4L64Ein.Location = New System.Drawing.Point(830, 410)
        Me.txtP4L64Ein.MaxLength = 10
        Me.txtP4L64Ein.Name = "txtP4L64Ein"
        Me.txtP4L64Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L64Ein.TabIndex = 236
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(490, 441)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(28, 14)
        Me.Label79.TabIndex = 237
        Me.Label79.Text = "65"
        '
        'txtP4L65Name
        '
        Me.txtP4L65Name.Location = New System.Drawing.Point(520, 438)
        Me.txtP4L65Name.MaxLength = 40
        Me.txtP4L65Name.Name = "txtP4L65Name"
        Me.txtP4L65Name.Size = New System.Drawing.Size(300, 20)
        Me.txtP4L65Name.TabIndex = 238
        '
        'txtP4L65Ein
        '
        Me.txtP4L65Ein.Location = New System.Drawing.Point(830, 438)
        Me.txtP4L65Ein.MaxLength = 10
        Me.txtP4L65Ein.Name = "txtP4L65Ein"
        Me.txtP4L65Ein.Size = New System.Drawing.Size(110, 20)
        Me.txtP4L65Ein.TabIndex = 239
        '
        'IrsForm1094Cuc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblFormYear)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "IrsForm1094Cuc"
        Me.Size = New System.Drawing.Size(1000, 600)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblFormYear As System.Windows.Forms.Label
    Friend WithEvents chkIsCorrected As System.Windows.Forms.CheckBox
    Friend WithEvents lblInstruction As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtFilerName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtTaxpayerNo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtFilerAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtFilerAddressCity As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtFilerAddressState As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtFilerAddressZip As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtContactFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtContactMiddleInitial As System.Windows.Forms.TextBox
    Friend WithEvents txtContactLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtContactSuffix As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtContactPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtProviderName As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtProviderEin As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtProviderStreet As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtProviderCity As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtProviderState As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtProviderPostal As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtProviderContactFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtProviderContactMiddleInitial As System.Windows.Forms.TextBox
    Friend WithEvents txtProviderContactLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtProviderContactSuffix As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtProviderPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtTotalFormCount As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents chkIsAuthoritative As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtTotalFormForAle As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents chkIsMemberAleGroup As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents chkIsQualifyingOffer As System.Windows.Forms.CheckBox
    Friend WithEvents chkIsSection4980h As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs98Percent As System.Windows.Forms.CheckBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents chkP3AllMonthsEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3AllMonthsFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3AllMonthsTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3AllMonthsAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3AllMonthsSection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents chkP3JanEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3JanFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3JanTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3JanAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3JanSection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents chkP3FebEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3FebFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3FebTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3FebAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3FebSection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents chkP3MarEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3MarFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3MarTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3MarAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3MarSection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents chkP3AprilEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3AprilFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3AprilTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3AprilAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3AprilSection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents chkP3MayEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3MayFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3MayTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3MayAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3MaySection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents chkP3JuneEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3JuneFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3JuneTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3JuneAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3JuneSection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents chkP3JulyEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3JulyFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3JulyTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3JulyAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3JulySection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents chkP3AugEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3AugFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3AugTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3AugAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3AugSection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents chkP3SepEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3SepFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3SepTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3SepAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3SepSection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents chkP3OctEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3OctFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3OctTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3OctAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3OctSection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents chkP3NovEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3NovFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3NovTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3NovAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3NovSection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents chkP3DecEssentialOffer As System.Windows.Forms.CheckBox
    Friend WithEvents txtP3DecFullTimeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtP3DecTotalCount As System.Windows.Forms.TextBox
    Friend WithEvents chkP3DecAggregatedGroup As System.Windows.Forms.CheckBox
    Friend WithEvents chkP3DecSection4980hRelief As System.Windows.Forms.CheckBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtP4L36Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L36Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtP4L37Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L37Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtP4L38Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L38Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtP4L39Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L39Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtP4L40Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L40Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtP4L41Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L41Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtP4L42Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L42Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtP4L43Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L43Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtP4L44Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L44Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtP4L45Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L45Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtP4L46Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L46Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtP4L47Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L47Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtP4L48Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L48Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtP4L49Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L49Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txtP4L50Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L50Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txtP4L51Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L51Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents txtP4L52Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L52Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txtP4L53Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L53Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents txtP4L54Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L54Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txtP4L55Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L55Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txtP4L56Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L56Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txtP4L57Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L57Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txtP4L58Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L58Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents txtP4L59Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L59Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents txtP4L60Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L60Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txtP4L61Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L61Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents txtP4L62Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L62Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txtP4L63Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L63Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtP4L64Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L64Ein As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents txtP4L65Name As System.Windows.Forms.TextBox
    Friend WithEvents txtP4L65Ein As System.Windows.Forms.TextBox
End Class
