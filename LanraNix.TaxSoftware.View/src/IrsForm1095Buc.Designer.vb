' The 1095-B's layout: Parts I-III on the first tab, Part IV's covered individuals (lines 23-40) on the second.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class IrsForm1095Buc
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
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtRecipientDob = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCity = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressState = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressZip = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cbbOriginCoverage = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtIrsBox9 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtEmployerName = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtEmployerEin = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtEmployerStreet = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtEmployerCity = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtEmployerState = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtEmployerPostal = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtFilerAddressCity = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtFilerAddressState = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtFilerAddressZip = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtL23_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL23_MI = New System.Windows.Forms.TextBox()
        Me.txtL23_LastName = New System.Windows.Forms.TextBox()
        Me.txtL23_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL23_TIN = New System.Windows.Forms.TextBox()
        Me.txtL23_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs23AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs23Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs23Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs23Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs23April = New System.Windows.Forms.CheckBox()
        Me.chkIs23May = New System.Windows.Forms.CheckBox()
        Me.chkIs23June = New System.Windows.Forms.CheckBox()
        Me.chkIs23July = New System.Windows.Forms.CheckBox()
        Me.chkIs23Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs23Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs23Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs23Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs23Dec = New System.Windows.Forms.CheckBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtL24_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL24_MI = New System.Windows.Forms.TextBox()
        Me.txtL24_LastName = New System.Windows.Forms.TextBox()
        Me.txtL24_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL24_TIN = New System.Windows.Forms.TextBox()
        Me.txtL24_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs24AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs24Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs24Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs24Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs24April = New System.Windows.Forms.CheckBox()
        Me.chkIs24May = New System.Windows.Forms.CheckBox()
        Me.chkIs24June = New System.Windows.Forms.CheckBox()
        Me.chkIs24July = New System.Windows.Forms.CheckBox()
        Me.chkIs24Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs24Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs24Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs24Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs24Dec = New System.Windows.Forms.CheckBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtL25_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL25_MI = New System.Windows.Forms.TextBox()
        Me.txtL25_LastName = New System.Windows.Forms.TextBox()
        Me.txtL25_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL25_TIN = New System.Windows.Forms.TextBox()
        Me.txtL25_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs25AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs25Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs25Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs25Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs25April = New System.Windows.Forms.CheckBox()
        Me.chkIs25May = New System.Windows.Forms.CheckBox()
        Me.chkIs25June = New System.Windows.Forms.CheckBox()
        Me.chkIs25July = New System.Windows.Forms.CheckBox()
        Me.chkIs25Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs25Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs25Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs25Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs25Dec = New System.Windows.Forms.CheckBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtL26_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL26_MI = New System.Windows.Forms.TextBox()
        Me.txtL26_LastName = New System.Windows.Forms.TextBox()
        Me.txtL26_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL26_TIN = New System.Windows.Forms.TextBox()
        Me.txtL26_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs26AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs26Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs26Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs26Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs26April = New System.Windows.Forms.CheckBox()
        Me.chkIs26May = New System.Windows.Forms.CheckBox()
        Me.chkIs26June = New System.Windows.Forms.CheckBox()
        Me.chkIs26July = New System.Windows.Forms.CheckBox()
        Me.chkIs26Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs26Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs26Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs26Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs26Dec = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtL27_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL27_MI = New System.Windows.Forms.TextBox()
        Me.txtL27_LastName = New System.Windows.Forms.TextBox()
        Me.txtL27_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL27_TIN = New System.Windows.Forms.TextBox()
        Me.txtL27_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs27AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs27Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs27Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs27Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs27April = New System.Windows.Forms.CheckBox()
        Me.chkIs27May = New System.Windows.Forms.CheckBox()
        Me.chkIs27June = New System.Windows.Forms.CheckBox()
        Me.chkIs27July = New System.Windows.Forms.CheckBox()
        Me.chkIs27Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs27Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs27Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs27Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs27Dec = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtL28_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL28_MI = New System.Windows.Forms.TextBox()
        Me.txtL28_LastName = New System.Windows.Forms.TextBox()
        Me.txtL28_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL28_TIN = New System.Windows.Forms.TextBox()
        Me.txtL28_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs28AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs28Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs28Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs28Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs28April = New System.Windows.Forms.CheckBox()
        Me.chkIs28May = New System.Windows.Forms.CheckBox()
        Me.chkIs28June = New System.Windows.Forms.CheckBox()
        Me.chkIs28July = New System.Windows.Forms.CheckBox()
        Me.chkIs28Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs28Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs28Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs28Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs28Dec = New System.Windows.Forms.CheckBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtL29_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL29_MI = New System.Windows.Forms.TextBox()
        Me.txtL29_LastName = New System.Windows.Forms.TextBox()
        Me.txtL29_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL29_TIN = New System.Windows.Forms.TextBox()
        Me.txtL29_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs29AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs29Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs29Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs29Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs29April = New System.Windows.Forms.CheckBox()
        Me.chkIs29May = New System.Windows.Forms.CheckBox()
        Me.chkIs29June = New System.Windows.Forms.CheckBox()
        Me.chkIs29July = New System.Windows.Forms.CheckBox()
        Me.chkIs29Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs29Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs29Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs29Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs29Dec = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtL30_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL30_MI = New System.Windows.Forms.TextBox()
        Me.txtL30_LastName = New System.Windows.Forms.TextBox()
        Me.txtL30_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL30_TIN = New System.Windows.Forms.TextBox()
        Me.txtL30_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs30AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs30Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs30Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs30Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs30April = New System.Windows.Forms.CheckBox()
        Me.chkIs30May = New System.Windows.Forms.CheckBox()
        Me.chkIs30June = New System.Windows.Forms.CheckBox()
        Me.chkIs30July = New System.Windows.Forms.CheckBox()
        Me.chkIs30Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs30Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs30Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs30Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs30Dec = New System.Windows.Forms.CheckBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtL31_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL31_MI = New System.Windows.Forms.TextBox()
        Me.txtL31_LastName = New System.Windows.Forms.TextBox()
        Me.txtL31_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL31_TIN = New System.Windows.Forms.TextBox()
        Me.txtL31_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs31AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs31Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs31Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs31Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs31April = New System.Windows.Forms.CheckBox()
        Me.chkIs31May = New System.Windows.Forms.CheckBox()
        Me.chkIs31June = New System.Windows.Forms.CheckBox()
        Me.chkIs31July = New System.Windows.Forms.CheckBox()
        Me.chkIs31Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs31Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs31Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs31Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs31Dec = New System.Windows.Forms.CheckBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtL32_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL32_MI = New System.Windows.Forms.TextBox()
        Me.txtL32_LastName = New System.Windows.Forms.TextBox()
        Me.txtL32_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL32_TIN = New System.Windows.Forms.TextBox()
        Me.txtL32_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs32AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs32Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs32Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs32Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs32April = New System.Windows.Forms.CheckBox()
        Me.chkIs32May = New System.Windows.Forms.CheckBox()
        Me.chkIs32June = New System.Windows.Forms.CheckBox()
        Me.chkIs32July = New System.Windows.Forms.CheckBox()
        Me.chkIs32Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs32Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs32Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs32Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs32Dec = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtL33_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL33_MI = New System.Windows.Forms.TextBox()
        Me.txtL33_LastName = New System.Windows.Forms.TextBox()
        Me.txtL33_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL33_TIN = New System.Windows.Forms.TextBox()
        Me.txtL33_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs33AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs33Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs33Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs33Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs33April = New System.Windows.Forms.CheckBox()
        Me.chkIs33May = New System.Windows.Forms.CheckBox()
        Me.chkIs33June = New System.Windows.Forms.CheckBox()
        Me.chkIs33July = New System.Windows.Forms.CheckBox()
        Me.chkIs33Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs33Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs33Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs33Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs33Dec = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtL34_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL34_MI = New System.Windows.Forms.TextBox()
        Me.txtL34_LastName = New System.Windows.Forms.TextBox()
        Me.txtL34_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL34_TIN = New System.Windows.Forms.TextBox()
        Me.txtL34_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs34AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs34Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs34Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs34Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs34April = New System.Windows.Forms.CheckBox()
        Me.chkIs34May = New System.Windows.Forms.CheckBox()
        Me.chkIs34June = New System.Windows.Forms.CheckBox()
        Me.chkIs34July = New System.Windows.Forms.CheckBox()
        Me.chkIs34Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs34Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs34Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs34Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs34Dec = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtL35_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL35_MI = New System.Windows.Forms.TextBox()
        Me.txtL35_LastName = New System.Windows.Forms.TextBox()
        Me.txtL35_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL35_TIN = New System.Windows.Forms.TextBox()
        Me.txtL35_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs35AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs35Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs35Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs35Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs35April = New System.Windows.Forms.CheckBox()
        Me.chkIs35May = New System.Windows.Forms.CheckBox()
        Me.chkIs35June = New System.Windows.Forms.CheckBox()
        Me.chkIs35July = New System.Windows.Forms.CheckBox()
        Me.chkIs35Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs35Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs35Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs35Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs35Dec = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtL36_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL36_MI = New System.Windows.Forms.TextBox()
        Me.txtL36_LastName = New System.Windows.Forms.TextBox()
        Me.txtL36_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL36_TIN = New System.Windows.Forms.TextBox()
        Me.txtL36_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs36AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs36Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs36Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs36Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs36April = New System.Windows.Forms.CheckBox()
        Me.chkIs36May = New System.Windows.Forms.CheckBox()
        Me.chkIs36June = New System.Windows.Forms.CheckBox()
        Me.chkIs36July = New System.Windows.Forms.CheckBox()
        Me.chkIs36Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs36Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs36Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs36Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs36Dec = New System.Windows.Forms.CheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtL37_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL37_MI = New System.Windows.Forms.TextBox()
        Me.txtL37_LastName = New System.Windows.Forms.TextBox()
        Me.txtL37_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL37_TIN = New System.Windows.Forms.TextBox()
        Me.txtL37_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs37AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs37Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs37Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs37Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs37April = New System.Windows.Forms.CheckBox()
        Me.chkIs37May = New System.Windows.Forms.CheckBox()
        Me.chkIs37June = New System.Windows.Forms.CheckBox()
        Me.chkIs37July = New System.Windows.Forms.CheckBox()
        Me.chkIs37Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs37Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs37Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs37Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs37Dec = New System.Windows.Forms.CheckBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtL38_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL38_MI = New System.Windows.Forms.TextBox()
        Me.txtL38_LastName = New System.Windows.Forms.TextBox()
        Me.txtL38_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL38_TIN = New System.Windows.Forms.TextBox()
        Me.txtL38_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs38AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs38Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs38Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs38Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs38April = New System.Windows.Forms.CheckBox()
        Me.chkIs38May = New System.Windows.Forms.CheckBox()
        Me.chkIs38June = New System.Windows.Forms.CheckBox()
        Me.chkIs38July = New System.Windows.Forms.CheckBox()
        Me.chkIs38Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs38Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs38Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs38Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs38Dec = New System.Windows.Forms.CheckBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtL39_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL39_MI = New System.Windows.Forms.TextBox()
        Me.txtL39_LastName = New System.Windows.Forms.TextBox()
        Me.txtL39_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL39_TIN = New System.Windows.Forms.TextBox()
        Me.txtL39_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs39AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs39Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs39Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs39Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs39April = New System.Windows.Forms.CheckBox()
        Me.chkIs39May = New System.Windows.Forms.CheckBox()
        Me.chkIs39June = New System.Windows.Forms.CheckBox()
        Me.chkIs39July = New System.Windows.Forms.CheckBox()
        Me.chkIs39Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs39Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs39Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs39Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs39Dec = New System.Windows.Forms.CheckBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txtL40_FirstName = New System.Windows.Forms.TextBox()
        Me.txtL40_MI = New System.Windows.Forms.TextBox()
        Me.txtL40_LastName = New System.Windows.Forms.TextBox()
        Me.txtL40_Suffix = New System.Windows.Forms.TextBox()
        Me.txtL40_TIN = New System.Windows.Forms.TextBox()
        Me.txtL40_Dob = New System.Windows.Forms.TextBox()
        Me.chkIs40AllMonths = New System.Windows.Forms.CheckBox()
        Me.chkIs40Jan = New System.Windows.Forms.CheckBox()
        Me.chkIs40Feb = New System.Windows.Forms.CheckBox()
        Me.chkIs40Mar = New System.Windows.Forms.CheckBox()
        Me.chkIs40April = New System.Windows.Forms.CheckBox()
        Me.chkIs40May = New System.Windows.Forms.CheckBox()
        Me.chkIs40June = New System.Windows.Forms.CheckBox()
        Me.chkIs40July = New System.Windows.Forms.CheckBox()
        Me.chkIs40Aug = New System.Windows.Forms.CheckBox()
        Me.chkIs40Sep = New System.Windows.Forms.CheckBox()
        Me.chkIs40Oct = New System.Windows.Forms.CheckBox()
        Me.chkIs40Nov = New System.Windows.Forms.CheckBox()
        Me.chkIs40Dec = New System.Windows.Forms.CheckBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(10, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Form 1095-B"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(160, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Health Coverage"
        '
        'lblFormYear
        '
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.Location = New System.Drawing.Point(370, 12)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.Size = New System.Drawing.Size(60, 18)
        Me.lblFormYear.TabIndex = 2
        Me.lblFormYear.Text = "2019"
        '
        'chkIsVoid
        '
        Me.chkIsVoid.Location = New System.Drawing.Point(450, 12)
        Me.chkIsVoid.Enabled = False
        Me.chkIsVoid.Name = "chkIsVoid"
        Me.chkIsVoid.Size = New System.Drawing.Size(70, 18)
        Me.chkIsVoid.TabIndex = 3
        Me.chkIsVoid.Text = "VOID"
        '
        'chkIsCorrected
        '
        Me.chkIsCorrected.Location = New System.Drawing.Point(530, 12)
        Me.chkIsCorrected.Name = "chkIsCorrected"
        Me.chkIsCorrected.Size = New System.Drawing.Size(110, 18)
        Me.chkIsCorrected.TabIndex = 4
        Me.chkIsCorrected.Text = "CORRECTED"
        '
        'lblInstruction
        '
        Me.lblInstruction.Location = New System.Drawing.Point(700, 12)
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.Size = New System.Drawing.Size(250, 18)
        Me.lblInstruction.TabIndex = 5
        Me.lblInstruction.Text = "Official 1095-B IRS Instructions"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(5, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(985, 550)
        Me.TabControl1.TabIndex = 6
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtRecipientNameFirst)
        Me.TabPage1.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.TabPage1.Controls.Add(Me.txtRecipientNameLast)
        Me.TabPage1.Controls.Add(Me.txtRecipientNameSuffix)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtFederalNum)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtRecipientDob)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressLine1)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressLine2)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressCity)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressState)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressZip)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.cbbOriginCoverage)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.txtIrsBox9)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.txtEmployerName)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.txtEmployerEin)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.txtEmployerStreet)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.txtEmployerCity)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.txtEmployerState)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.txtEmployerPostal)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.txtFilerName)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.txtTaxpayerNo)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.txtFilerPhone)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressLine1)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressCity)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressState)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressZip)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(977, 524)
        Me.TabPage1.TabIndex = 7
        Me.TabPage1.Text = "Parts I, II and III"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.Label44)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.txtL23_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL23_MI)
        Me.TabPage2.Controls.Add(Me.txtL23_LastName)
        Me.TabPage2.Controls.Add(Me.txtL23_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL23_TIN)
        Me.TabPage2.Controls.Add(Me.txtL23_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs23AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs23Jan)
        Me.TabPage2.Controls.Add(Me.chkIs23Feb)
        Me.TabPage2.Controls.Add(Me.chkIs23Mar)
        Me.TabPage2.Controls.Add(Me.chkIs23April)
        Me.TabPage2.Controls.Add(Me.chkIs23May)
        Me.TabPage2.Controls.Add(Me.chkIs23June)
        Me.TabPage2.Controls.Add(Me.chkIs23July)
        Me.TabPage2.Controls.Add(Me.chkIs23Aug)
        Me.TabPage2.Controls.Add(Me.chkIs23Sep)
        Me.TabPage2.Controls.Add(Me.chkIs23Oct)
        Me.TabPage2.Controls.Add(Me.chkIs23Nov)
        Me.TabPage2.Controls.Add(Me.chkIs23Dec)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.txtL24_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL24_MI)
        Me.TabPage2.Controls.Add(Me.txtL24_LastName)
        Me.TabPage2.Controls.Add(Me.txtL24_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL24_TIN)
        Me.TabPage2.Controls.Add(Me.txtL24_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs24AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs24Jan)
        Me.TabPage2.Controls.Add(Me.chkIs24Feb)
        Me.TabPage2.Controls.Add(Me.chkIs24Mar)
        Me.TabPage2.Controls.Add(Me.chkIs24April)
        Me.TabPage2.Controls.Add(Me.chkIs24May)
        Me.TabPage2.Controls.Add(Me.chkIs24June)
        Me.TabPage2.Controls.Add(Me.chkIs24July)
        Me.TabPage2.Controls.Add(Me.chkIs24Aug)
        Me.TabPage2.Controls.Add(Me.chkIs24Sep)
        Me.TabPage2.Controls.Add(Me.chkIs24Oct)
        Me.TabPage2.Controls.Add(Me.chkIs24Nov)
        Me.TabPage2.Controls.Add(Me.chkIs24Dec)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.txtL25_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL25_MI)
        Me.TabPage2.Controls.Add(Me.txtL25_LastName)
        Me.TabPage2.Controls.Add(Me.txtL25_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL25_TIN)
        Me.TabPage2.Controls.Add(Me.txtL25_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs25AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs25Jan)
        Me.TabPage2.Controls.Add(Me.chkIs25Feb)
        Me.TabPage2.Controls.Add(Me.chkIs25Mar)
        Me.TabPage2.Controls.Add(Me.chkIs25April)
        Me.TabPage2.Controls.Add(Me.chkIs25May)
        Me.TabPage2.Controls.Add(Me.chkIs25June)
        Me.TabPage2.Controls.Add(Me.chkIs25July)
        Me.TabPage2.Controls.Add(Me.chkIs25Aug)
        Me.TabPage2.Controls.Add(Me.chkIs25Sep)
        Me.TabPage2.Controls.Add(Me.chkIs25Oct)
        Me.TabPage2.Controls.Add(Me.chkIs25Nov)
        Me.TabPage2.Controls.Add(Me.chkIs25Dec)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.txtL26_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL26_MI)
        Me.TabPage2.Controls.Add(Me.txtL26_LastName)
        Me.TabPage2.Controls.Add(Me.txtL26_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL26_TIN)
        Me.TabPage2.Controls.Add(Me.txtL26_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs26AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs26Jan)
        Me.TabPage2.Controls.Add(Me.chkIs26Feb)
        Me.TabPage2.Controls.Add(Me.chkIs26Mar)
        Me.TabPage2.Controls.Add(Me.chkIs26April)
        Me.TabPage2.Controls.Add(Me.chkIs26May)
        Me.TabPage2.Controls.Add(Me.chkIs26June)
        Me.TabPage2.Controls.Add(Me.chkIs26July)
        Me.TabPage2.Controls.Add(Me.chkIs26Aug)
        Me.TabPage2.Controls.Add(Me.chkIs26Sep)
        Me.TabPage2.Controls.Add(Me.chkIs26Oct)
        Me.TabPage2.Controls.Add(Me.chkIs26Nov)
        Me.TabPage2.Controls.Add(Me.chkIs26Dec)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.txtL27_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL27_MI)
        Me.TabPage2.Controls.Add(Me.txtL27_LastName)
        Me.TabPage2.Controls.Add(Me.txtL27_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL27_TIN)
        Me.TabPage2.Controls.Add(Me.txtL27_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs27AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs27Jan)
        Me.TabPage2.Controls.Add(Me.chkIs27Feb)
        Me.TabPage2.Controls.Add(Me.chkIs27Mar)
        Me.TabPage2.Controls.Add(Me.chkIs27April)
        Me.TabPage2.Controls.Add(Me.chkIs27May)
        Me.TabPage2.Controls.Add(Me.chkIs27June)
        Me.TabPage2.Controls.Add(Me.chkIs27July)
        Me.TabPage2.Controls.Add(Me.chkIs27Aug)
        Me.TabPage2.Controls.Add(Me.chkIs27Sep)
        Me.TabPage2.Controls.Add(Me.chkIs27Oct)
        Me.TabPage2.Controls.Add(Me.chkIs27Nov)
        Me.TabPage2.Controls.Add(Me.chkIs27Dec)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.txtL28_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL28_MI)
        Me.TabPage2.Controls.Add(Me.txtL28_LastName)
        Me.TabPage2.Controls.Add(Me.txtL28_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL28_TIN)
        Me.TabPage2.Controls.Add(Me.txtL28_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs28AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs28Jan)
        Me.TabPage2.Controls.Add(Me.chkIs28Feb)
        Me.TabPage2.Controls.Add(Me.chkIs28Mar)
        Me.TabPage2.Controls.Add(Me.chkIs28April)
        Me.TabPage2.Controls.Add(Me.chkIs28May)
        Me.TabPage2.Controls.Add(Me.chkIs28June)
        Me.TabPage2.Controls.Add(Me.chkIs28July)
        Me.TabPage2.Controls.Add(Me.chkIs28Aug)
        Me.TabPage2.Controls.Add(Me.chkIs28Sep)
        Me.TabPage2.Controls.Add(Me.chkIs28Oct)
        Me.TabPage2.Controls.Add(Me.chkIs28Nov)
        Me.TabPage2.Controls.Add(Me.chkIs28Dec)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.txtL29_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL29_MI)
        Me.TabPage2.Controls.Add(Me.txtL29_LastName)
        Me.TabPage2.Controls.Add(Me.txtL29_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL29_TIN)
        Me.TabPage2.Controls.Add(Me.txtL29_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs29AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs29Jan)
        Me.TabPage2.Controls.Add(Me.chkIs29Feb)
        Me.TabPage2.Controls.Add(Me.chkIs29Mar)
        Me.TabPage2.Controls.Add(Me.chkIs29April)
        Me.TabPage2.Controls.Add(Me.chkIs29May)
        Me.TabPage2.Controls.Add(Me.chkIs29June)
        Me.TabPage2.Controls.Add(Me.chkIs29July)
        Me.TabPage2.Controls.Add(Me.chkIs29Aug)
        Me.TabPage2.Controls.Add(Me.chkIs29Sep)
        Me.TabPage2.Controls.Add(Me.chkIs29Oct)
        Me.TabPage2.Controls.Add(Me.chkIs29Nov)
        Me.TabPage2.Controls.Add(Me.chkIs29Dec)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.txtL30_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL30_MI)
        Me.TabPage2.Controls.Add(Me.txtL30_LastName)
        Me.TabPage2.Controls.Add(Me.txtL30_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL30_TIN)
        Me.TabPage2.Controls.Add(Me.txtL30_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs30AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs30Jan)
        Me.TabPage2.Controls.Add(Me.chkIs30Feb)
        Me.TabPage2.Controls.Add(Me.chkIs30Mar)
        Me.TabPage2.Controls.Add(Me.chkIs30April)
        Me.TabPage2.Controls.Add(Me.chkIs30May)
        Me.TabPage2.Controls.Add(Me.chkIs30June)
        Me.TabPage2.Controls.Add(Me.chkIs30July)
        Me.TabPage2.Controls.Add(Me.chkIs30Aug)
        Me.TabPage2.Controls.Add(Me.chkIs30Sep)
        Me.TabPage2.Controls.Add(Me.chkIs30Oct)
        Me.TabPage2.Controls.Add(Me.chkIs30Nov)
        Me.TabPage2.Controls.Add(Me.chkIs30Dec)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.txtL31_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL31_MI)
        Me.TabPage2.Controls.Add(Me.txtL31_LastName)
        Me.TabPage2.Controls.Add(Me.txtL31_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL31_TIN)
        Me.TabPage2.Controls.Add(Me.txtL31_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs31AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs31Jan)
        Me.TabPage2.Controls.Add(Me.chkIs31Feb)
        Me.TabPage2.Controls.Add(Me.chkIs31Mar)
        Me.TabPage2.Controls.Add(Me.chkIs31April)
        Me.TabPage2.Controls.Add(Me.chkIs31May)
        Me.TabPage2.Controls.Add(Me.chkIs31June)
        Me.TabPage2.Controls.Add(Me.chkIs31July)
        Me.TabPage2.Controls.Add(Me.chkIs31Aug)
        Me.TabPage2.Controls.Add(Me.chkIs31Sep)
        Me.TabPage2.Controls.Add(Me.chkIs31Oct)
        Me.TabPage2.Controls.Add(Me.chkIs31Nov)
        Me.TabPage2.Controls.Add(Me.chkIs31Dec)
        Me.TabPage2.Controls.Add(Me.Label54)
        Me.TabPage2.Controls.Add(Me.txtL32_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL32_MI)
        Me.TabPage2.Controls.Add(Me.txtL32_LastName)
        Me.TabPage2.Controls.Add(Me.txtL32_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL32_TIN)
        Me.TabPage2.Controls.Add(Me.txtL32_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs32AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs32Jan)
        Me.TabPage2.Controls.Add(Me.chkIs32Feb)
        Me.TabPage2.Controls.Add(Me.chkIs32Mar)
        Me.TabPage2.Controls.Add(Me.chkIs32April)
        Me.TabPage2.Controls.Add(Me.chkIs32May)
        Me.TabPage2.Controls.Add(Me.chkIs32June)
        Me.TabPage2.Controls.Add(Me.chkIs32July)
        Me.TabPage2.Controls.Add(Me.chkIs32Aug)
        Me.TabPage2.Controls.Add(Me.chkIs32Sep)
        Me.TabPage2.Controls.Add(Me.chkIs32Oct)
        Me.TabPage2.Controls.Add(Me.chkIs32Nov)
        Me.TabPage2.Controls.Add(Me.chkIs32Dec)
        Me.TabPage2.Controls.Add(Me.Label55)
        Me.TabPage2.Controls.Add(Me.txtL33_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL33_MI)
        Me.TabPage2.Controls.Add(Me.txtL33_LastName)
        Me.TabPage2.Controls.Add(Me.txtL33_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL33_TIN)
        Me.TabPage2.Controls.Add(Me.txtL33_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs33AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs33Jan)
        Me.TabPage2.Controls.Add(Me.chkIs33Feb)
        Me.TabPage2.Controls.Add(Me.chkIs33Mar)
        Me.TabPage2.Controls.Add(Me.chkIs33April)
        Me.TabPage2.Controls.Add(Me.chkIs33May)
        Me.TabPage2.Controls.Add(Me.chkIs33June)
        Me.TabPage2.Controls.Add(Me.chkIs33July)
        Me.TabPage2.Controls.Add(Me.chkIs33Aug)
        Me.TabPage2.Controls.Add(Me.chkIs33Sep)
        Me.TabPage2.Controls.Add(Me.chkIs33Oct)
        Me.TabPage2.Controls.Add(Me.chkIs33Nov)
        Me.TabPage2.Controls.Add(Me.chkIs33Dec)
        Me.TabPage2.Controls.Add(Me.Label56)
        Me.TabPage2.Controls.Add(Me.txtL34_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL34_MI)
        Me.TabPage2.Controls.Add(Me.txtL34_LastName)
        Me.TabPage2.Controls.Add(Me.txtL34_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL34_TIN)
        Me.TabPage2.Controls.Add(Me.txtL34_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs34AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs34Jan)
        Me.TabPage2.Controls.Add(Me.chkIs34Feb)
        Me.TabPage2.Controls.Add(Me.chkIs34Mar)
        Me.TabPage2.Controls.Add(Me.chkIs34April)
        Me.TabPage2.Controls.Add(Me.chkIs34May)
        Me.TabPage2.Controls.Add(Me.chkIs34June)
        Me.TabPage2.Controls.Add(Me.chkIs34July)
        Me.TabPage2.Controls.Add(Me.chkIs34Aug)
        Me.TabPage2.Controls.Add(Me.chkIs34Sep)
        Me.TabPage2.Controls.Add(Me.chkIs34Oct)
        Me.TabPage2.Controls.Add(Me.chkIs34Nov)
        Me.TabPage2.Controls.Add(Me.chkIs34Dec)
        Me.TabPage2.Controls.Add(Me.Label57)
        Me.TabPage2.Controls.Add(Me.txtL35_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL35_MI)
        Me.TabPage2.Controls.Add(Me.txtL35_LastName)
        Me.TabPage2.Controls.Add(Me.txtL35_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL35_TIN)
        Me.TabPage2.Controls.Add(Me.txtL35_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs35AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs35Jan)
        Me.TabPage2.Controls.Add(Me.chkIs35Feb)
        Me.TabPage2.Controls.Add(Me.chkIs35Mar)
        Me.TabPage2.Controls.Add(Me.chkIs35April)
        Me.TabPage2.Controls.Add(Me.chkIs35May)
        Me.TabPage2.Controls.Add(Me.chkIs35June)
        Me.TabPage2.Controls.Add(Me.chkIs35July)
        Me.TabPage2.Controls.Add(Me.chkIs35Aug)
        Me.TabPage2.Controls.Add(Me.chkIs35Sep)
        Me.TabPage2.Controls.Add(Me.chkIs35Oct)
        Me.TabPage2.Controls.Add(Me.chkIs35Nov)
        Me.TabPage2.Controls.Add(Me.chkIs35Dec)
        Me.TabPage2.Controls.Add(Me.Label58)
        Me.TabPage2.Controls.Add(Me.txtL36_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL36_MI)
        Me.TabPage2.Controls.Add(Me.txtL36_LastName)
        Me.TabPage2.Controls.Add(Me.txtL36_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL36_TIN)
        Me.TabPage2.Controls.Add(Me.txtL36_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs36AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs36Jan)
        Me.TabPage2.Controls.Add(Me.chkIs36Feb)
        Me.TabPage2.Controls.Add(Me.chkIs36Mar)
        Me.TabPage2.Controls.Add(Me.chkIs36April)
        Me.TabPage2.Controls.Add(Me.chkIs36May)
        Me.TabPage2.Controls.Add(Me.chkIs36June)
        Me.TabPage2.Controls.Add(Me.chkIs36July)
        Me.TabPage2.Controls.Add(Me.chkIs36Aug)
        Me.TabPage2.Controls.Add(Me.chkIs36Sep)
        Me.TabPage2.Controls.Add(Me.chkIs36Oct)
        Me.TabPage2.Controls.Add(Me.chkIs36Nov)
        Me.TabPage2.Controls.Add(Me.chkIs36Dec)
        Me.TabPage2.Controls.Add(Me.Label59)
        Me.TabPage2.Controls.Add(Me.txtL37_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL37_MI)
        Me.TabPage2.Controls.Add(Me.txtL37_LastName)
        Me.TabPage2.Controls.Add(Me.txtL37_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL37_TIN)
        Me.TabPage2.Controls.Add(Me.txtL37_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs37AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs37Jan)
        Me.TabPage2.Controls.Add(Me.chkIs37Feb)
        Me.TabPage2.Controls.Add(Me.chkIs37Mar)
        Me.TabPage2.Controls.Add(Me.chkIs37April)
        Me.TabPage2.Controls.Add(Me.chkIs37May)
        Me.TabPage2.Controls.Add(Me.chkIs37June)
        Me.TabPage2.Controls.Add(Me.chkIs37July)
        Me.TabPage2.Controls.Add(Me.chkIs37Aug)
        Me.TabPage2.Controls.Add(Me.chkIs37Sep)
        Me.TabPage2.Controls.Add(Me.chkIs37Oct)
        Me.TabPage2.Controls.Add(Me.chkIs37Nov)
        Me.TabPage2.Controls.Add(Me.chkIs37Dec)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Controls.Add(Me.txtL38_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL38_MI)
        Me.TabPage2.Controls.Add(Me.txtL38_LastName)
        Me.TabPage2.Controls.Add(Me.txtL38_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL38_TIN)
        Me.TabPage2.Controls.Add(Me.txtL38_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs38AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs38Jan)
        Me.TabPage2.Controls.Add(Me.chkIs38Feb)
        Me.TabPage2.Controls.Add(Me.chkIs38Mar)
        Me.TabPage2.Controls.Add(Me.chkIs38April)
        Me.TabPage2.Controls.Add(Me.chkIs38May)
        Me.TabPage2.Controls.Add(Me.chkIs38June)
        Me.TabPage2.Controls.Add(Me.chkIs38July)
        Me.TabPage2.Controls.Add(Me.chkIs38Aug)
        Me.TabPage2.Controls.Add(Me.chkIs38Sep)
        Me.TabPage2.Controls.Add(Me.chkIs38Oct)
        Me.TabPage2.Controls.Add(Me.chkIs38Nov)
        Me.TabPage2.Controls.Add(Me.chkIs38Dec)
        Me.TabPage2.Controls.Add(Me.Label61)
        Me.TabPage2.Controls.Add(Me.txtL39_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL39_MI)
        Me.TabPage2.Controls.Add(Me.txtL39_LastName)
        Me.TabPage2.Controls.Add(Me.txtL39_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL39_TIN)
        Me.TabPage2.Controls.Add(Me.txtL39_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs39AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs39Jan)
        Me.TabPage2.Controls.Add(Me.chkIs39Feb)
        Me.TabPage2.Controls.Add(Me.chkIs39Mar)
        Me.TabPage2.Controls.Add(Me.chkIs39April)
        Me.TabPage2.Controls.Add(Me.chkIs39May)
        Me.TabPage2.Controls.Add(Me.chkIs39June)
        Me.TabPage2.Controls.Add(Me.chkIs39July)
        Me.TabPage2.Controls.Add(Me.chkIs39Aug)
        Me.TabPage2.Controls.Add(Me.chkIs39Sep)
        Me.TabPage2.Controls.Add(Me.chkIs39Oct)
        Me.TabPage2.Controls.Add(Me.chkIs39Nov)
        Me.TabPage2.Controls.Add(Me.chkIs39Dec)
        Me.TabPage2.Controls.Add(Me.Label62)
        Me.TabPage2.Controls.Add(Me.txtL40_FirstName)
        Me.TabPage2.Controls.Add(Me.txtL40_MI)
        Me.TabPage2.Controls.Add(Me.txtL40_LastName)
        Me.TabPage2.Controls.Add(Me.txtL40_Suffix)
        Me.TabPage2.Controls.Add(Me.txtL40_TIN)
        Me.TabPage2.Controls.Add(Me.txtL40_Dob)
        Me.TabPage2.Controls.Add(Me.chkIs40AllMonths)
        Me.TabPage2.Controls.Add(Me.chkIs40Jan)
        Me.TabPage2.Controls.Add(Me.chkIs40Feb)
        Me.TabPage2.Controls.Add(Me.chkIs40Mar)
        Me.TabPage2.Controls.Add(Me.chkIs40April)
        Me.TabPage2.Controls.Add(Me.chkIs40May)
        Me.TabPage2.Controls.Add(Me.chkIs40June)
        Me.TabPage2.Controls.Add(Me.chkIs40July)
        Me.TabPage2.Controls.Add(Me.chkIs40Aug)
        Me.TabPage2.Controls.Add(Me.chkIs40Sep)
        Me.TabPage2.Controls.Add(Me.chkIs40Oct)
        Me.TabPage2.Controls.Add(Me.chkIs40Nov)
        Me.TabPage2.Controls.Add(Me.chkIs40Dec)
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(977, 524)
        Me.TabPage2.TabIndex = 8
        Me.TabPage2.Text = "Part IV"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(10, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(400, 14)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Part I   Responsible Individual"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(400, 14)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "1  Name of responsible individual (first, middle initial, last, suffix)"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(10, 46)
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(150, 20)
        Me.txtRecipientNameFirst.TabIndex = 11
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(165, 46)
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(30, 20)
        Me.txtRecipientNameMiddleInitial.TabIndex = 12
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(200, 46)
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(150, 20)
        Me.txtRecipientNameLast.TabIndex = 13
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(355, 46)
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(45, 20)
        Me.txtRecipientNameSuffix.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(420, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 14)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "2  Social security number"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.Location = New System.Drawing.Point(420, 46)
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.Size = New System.Drawing.Size(150, 20)
        Me.txtFederalNum.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(590, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 14)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "3  Date of birth (MM/DD/YYYY)"
        '
        'txtRecipientDob
        '
        Me.txtRecipientDob.Location = New System.Drawing.Point(590, 46)
        Me.txtRecipientDob.MaxLength = 10
        Me.txtRecipientDob.Name = "txtRecipientDob"
        Me.txtRecipientDob.Size = New System.Drawing.Size(100, 20)
        Me.txtRecipientDob.TabIndex = 18
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(300, 14)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "4  Street address (including apartment no.)"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(10, 90)
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(300, 20)
        Me.txtRecipientAddressLine1.TabIndex = 20
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(320, 90)
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(250, 20)
        Me.txtRecipientAddressLine2.TabIndex = 21
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 14)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "5  City or town"
        '
        'txtRecipientAddressCity
        '
        Me.txtRecipientAddressCity.Location = New System.Drawing.Point(10, 134)
        Me.txtRecipientAddressCity.ReadOnly = True
        Me.txtRecipientAddressCity.Name = "txtRecipientAddressCity"
        Me.txtRecipientAddressCity.Size = New System.Drawing.Size(200, 20)
        Me.txtRecipientAddressCity.TabIndex = 23
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(220, 118)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 14)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "6  State or province"
        '
        'txtRecipientAddressState
        '
        Me.txtRecipientAddressState.Location = New System.Drawing.Point(220, 134)
        Me.txtRecipientAddressState.ReadOnly = True
        Me.txtRecipientAddressState.Name = "txtRecipientAddressState"
        Me.txtRecipientAddressState.Size = New System.Drawing.Size(140, 20)
        Me.txtRecipientAddressState.TabIndex = 25
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(370, 118)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 14)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "7  Country and ZIP or foreign postal code"
        '
        'txtRecipientAddressZip
        '
        Me.txtRecipientAddressZip.Location = New System.Drawing.Point(370, 134)
        Me.txtRecipientAddressZip.ReadOnly = True
        Me.txtRecipientAddressZip.Name = "txtRecipientAddressZip"
        Me.txtRecipientAddressZip.Size = New System.Drawing.Size(200, 20)
        Me.txtRecipientAddressZip.TabIndex = 27
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(590, 74)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(300, 14)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "8  Enter letter identifying Origin of the Health Coverage"
        '
        'cbbOriginCoverage
        '
        Me.cbbOriginCoverage.Items.AddRange(New Object() {"", "A", "B", "C", "D", "E", "F", "G"})
        Me.cbbOriginCoverage.Location = New System.Drawing.Point(590, 90)
        Me.cbbOriginCoverage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbOriginCoverage.Name = "cbbOriginCoverage"
        Me.cbbOriginCoverage.Size = New System.Drawing.Size(60, 21)
        Me.cbbOriginCoverage.TabIndex = 29
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(590, 118)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 14)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "9  Reserved (SHOP identifier)"
        '
        'txtIrsBox9
        '
        Me.txtIrsBox9.Location = New System.Drawing.Point(590, 134)
        Me.txtIrsBox9.MaxLength = 20
        Me.txtIrsBox9.Name = "txtIrsBox9"
        Me.txtIrsBox9.Size = New System.Drawing.Size(150, 20)
        Me.txtIrsBox9.TabIndex = 31
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(10, 170)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(500, 14)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Part II   Information about Certain Employer-Sponsored Coverage"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(10, 192)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(300, 14)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "10  Employer name"
        '
        'txtEmployerName
        '
        Me.txtEmployerName.Location = New System.Drawing.Point(10, 208)
        Me.txtEmployerName.MaxLength = 75
        Me.txtEmployerName.Name = "txtEmployerName"
        Me.txtEmployerName.Size = New System.Drawing.Size(300, 20)
        Me.txtEmployerName.TabIndex = 34
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(320, 192)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(250, 14)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "11  Employer identification number (EIN)"
        '
        'txtEmployerEin
        '
        Me.txtEmployerEin.Location = New System.Drawing.Point(320, 208)
        Me.txtEmployerEin.MaxLength = 10
        Me.txtEmployerEin.Name = "txtEmployerEin"
        Me.txtEmployerEin.Size = New System.Drawing.Size(150, 20)
        Me.txtEmployerEin.TabIndex = 36
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 236)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(300, 14)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "12  Street address (including room or suite no.)"
        '
        'txtEmployerStreet
        '
        Me.txtEmployerStreet.Location = New System.Drawing.Point(10, 252)
        Me.txtEmployerStreet.MaxLength = 75
        Me.txtEmployerStreet.Name = "txtEmployerStreet"
        Me.txtEmployerStreet.Size = New System.Drawing.Size(300, 20)
        Me.txtEmployerStreet.TabIndex = 38
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(320, 236)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(150, 14)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "13  City or town"
        '
        'txtEmployerCity
        '
        Me.txtEmployerCity.Location = New System.Drawing.Point(320, 252)
        Me.txtEmployerCity.MaxLength = 29
        Me.txtEmployerCity.Name = "txtEmployerCity"
        Me.txtEmployerCity.Size = New System.Drawing.Size(150, 20)
        Me.txtEmployerCity.TabIndex = 40
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(480, 236)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 14)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "14  State or province"
        '
        'txtEmployerState
        '
        Me.txtEmployerState.Location = New System.Drawing.Point(480, 252)
        Me.txtEmployerState.MaxLength = 2
        Me.txtEmployerState.Name = "txtEmployerState"
        Me.txtEmployerState.Size = New System.Drawing.Size(100, 20)
        Me.txtEmployerState.TabIndex = 42
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(610, 236)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(250, 14)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "15  Country and ZIP or foreign postal code"
        '
        'txtEmployerPostal
        '
        Me.txtEmployerPostal.Location = New System.Drawing.Point(610, 252)
        Me.txtEmployerPostal.MaxLength = 10
        Me.txtEmployerPostal.Name = "txtEmployerPostal"
        Me.txtEmployerPostal.Size = New System.Drawing.Size(150, 20)
        Me.txtEmployerPostal.TabIndex = 44
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.Location = New System.Drawing.Point(10, 288)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(400, 14)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Part III   Issuer or Other Coverage Provider"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(10, 310)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(300, 14)
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "16  Name"
        '
        'txtFilerName
        '
        Me.txtFilerName.Location = New System.Drawing.Point(10, 326)
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.Size = New System.Drawing.Size(300, 20)
        Me.txtFilerName.TabIndex = 47
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(320, 310)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(150, 14)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "17  Employer's EIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(320, 326)
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(150, 20)
        Me.txtTaxpayerNo.TabIndex = 49
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(480, 310)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(150, 14)
        Me.Label23.TabIndex = 50
        Me.Label23.Text = "18  Contact telephone number"
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.Location = New System.Drawing.Point(480, 326)
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.Size = New System.Drawing.Size(150, 20)
        Me.txtFilerPhone.TabIndex = 51
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 354)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(300, 14)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "19  Street address (including room or suite no.)"
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(10, 370)
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(300, 20)
        Me.txtFilerAddressLine1.TabIndex = 53
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(320, 354)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(150, 14)
        Me.Label25.TabIndex = 54
        Me.Label25.Text = "20  City or town"
        '
        'txtFilerAddressCity
        '
        Me.txtFilerAddressCity.Location = New System.Drawing.Point(320, 370)
        Me.txtFilerAddressCity.ReadOnly = True
        Me.txtFilerAddressCity.Name = "txtFilerAddressCity"
        Me.txtFilerAddressCity.Size = New System.Drawing.Size(150, 20)
        Me.txtFilerAddressCity.TabIndex = 55
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(480, 354)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 14)
        Me.Label26.TabIndex = 56
        Me.Label26.Text = "21  State or province"
        '
        'txtFilerAddressState
        '
        Me.txtFilerAddressState.Location = New System.Drawing.Point(480, 370)
        Me.txtFilerAddressState.ReadOnly = True
        Me.txtFilerAddressState.Name = "txtFilerAddressState"
        Me.txtFilerAddressState.Size = New System.Drawing.Size(100, 20)
        Me.txtFilerAddressState.TabIndex = 57
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(610, 354)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(250, 14)
        Me.Label27.TabIndex = 58
        Me.Label27.Text = "22  Country and ZIP or foreign postal code"
        '
        'txtFilerAddressZip
        '
        Me.txtFilerAddressZip.Location = New System.Drawing.Point(610, 370)
        Me.txtFilerAddressZip.ReadOnly = True
        Me.txtFilerAddressZip.Name = "txtFilerAddressZip"
        Me.txtFilerAddressZip.Size = New System.Drawing.Size(150, 20)
        Me.txtFilerAddressZip.TabIndex = 59
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(10, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(400, 14)
        Me.Label28.TabIndex = 60
        Me.Label28.Text = "Part IV   Covered Individuals"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(40, 28)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(230, 40)
        Me.Label29.TabIndex = 61
        Me.Label29.Text = "(a) Name (first, middle initial, last, suffix)"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(275, 28)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 40)
        Me.Label30.TabIndex = 62
        Me.Label30.Text = "(b) SSN or other TIN"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(360, 28)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(75, 40)
        Me.Label31.TabIndex = 63
        Me.Label31.Text = "(c) DOB (if SSN or other TIN not available)"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(440, 28)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 40)
        Me.Label32.TabIndex = 64
        Me.Label32.Text = "(d) All 12 months"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(480, 28)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(40, 40)
        Me.Label33.TabIndex = 65
        Me.Label33.Text = "Jan"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(520, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 40)
        Me.Label34.TabIndex = 66
        Me.Label34.Text = "Feb"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(560, 28)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(40, 40)
        Me.Label35.TabIndex = 67
        Me.Label35.Text = "Mar"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(600, 28)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 40)
        Me.Label36.TabIndex = 68
        Me.Label36.Text = "Apr"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(640, 28)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 40)
        Me.Label37.TabIndex = 69
        Me.Label37.Text = "May"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(680, 28)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 40)
        Me.Label38.TabIndex = 70
        Me.Label38.Text = "June"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(720, 28)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 40)
        Me.Label39.TabIndex = 71
        Me.Label39.Text = "July"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(760, 28)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(40, 40)
        Me.Label40.TabIndex = 72
        Me.Label40.Text = "Aug"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(800, 28)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(40, 40)
        Me.Label41.TabIndex = 73
        Me.Label41.Text = "Sept"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(840, 28)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(40, 40)
        Me.Label42.TabIndex = 74
        Me.Label42.Text = "Oct"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(880, 28)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(40, 40)
        Me.Label43.TabIndex = 75
        Me.Label43.Text = "Nov"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(920, 28)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 40)
        Me.Label44.TabIndex = 76
        Me.Label44.Text = "Dec"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(5, 75)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(30, 14)
        Me.Label45.TabIndex = 77
        Me.Label45.Text = "23"
        '
        'txtL23_FirstName
        '
        Me.txtL23_FirstName.Location = New System.Drawing.Point(40, 72)
        Me.txtL23_FirstName.MaxLength = 20
        Me.txtL23_FirstName.Name = "txtL23_FirstName"
        Me.txtL23_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL23_FirstName.TabIndex = 78
        '
        'txtL23_MI
        '
        Me.txtL23_MI.Location = New System.Drawing.Point(122, 72)
        Me.txtL23_MI.MaxLength = 1
        Me.txtL23_MI.Name = "txtL23_MI"
        Me.txtL23_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL23_MI.TabIndex = 79
        '
        'txtL23_LastName
        '
        Me.txtL23_LastName.Location = New System.Drawing.Point(144, 72)
        Me.txtL23_LastName.MaxLength = 20
        Me.txtL23_LastName.Name = "txtL23_LastName"
        Me.txtL23_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL23_LastName.TabIndex = 80
        '
        'txtL23_Suffix
        '
        Me.txtL23_Suffix.Location = New System.Drawing.Point(236, 72)
        Me.txtL23_Suffix.MaxLength = 3
        Me.txtL23_Suffix.Name = "txtL23_Suffix"
        Me.txtL23_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL23_Suffix.TabIndex = 81
        '
        'txtL23_TIN
        '
        Me.txtL23_TIN.Location = New System.Drawing.Point(275, 72)
        Me.txtL23_TIN.MaxLength = 11
        Me.txtL23_TIN.Name = "txtL23_TIN"
        Me.txtL23_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL23_TIN.TabIndex = 82
        '
        'txtL23_Dob
        '
        Me.txtL23_Dob.Location = New System.Drawing.Point(360, 72)
        Me.txtL23_Dob.MaxLength = 10
        Me.txtL23_Dob.Name = "txtL23_Dob"
        Me.txtL23_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL23_Dob.TabIndex = 83
        '
        'chkIs23AllMonths
        '
        Me.chkIs23AllMonths.Location = New System.Drawing.Point(452, 75)
        Me.chkIs23AllMonths.Name = "chkIs23AllMonths"
        Me.chkIs23AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23AllMonths.TabIndex = 84
        '
        'chkIs23Jan
        '
        Me.chkIs23Jan.Location = New System.Drawing.Point(492, 75)
        Me.chkIs23Jan.Name = "chkIs23Jan"
        Me.chkIs23Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Jan.TabIndex = 85
        '
        'chkIs23Feb
        '
        Me.chkIs23Feb.Location = New System.Drawing.Point(532, 75)
        Me.chkIs23Feb.Name = "chkIs23Feb"
        Me.chkIs23Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Feb.TabIndex = 86
        '
        'chkIs23Mar
        '
        Me.chkIs23Mar.Location = New System.Drawing.Point(572, 75)
        Me.chkIs23Mar.Name = "chkIs23Mar"
        Me.chkIs23Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Mar.TabIndex = 87
        '
        'chkIs23April
        '
        Me.chkIs23April.Location = New System.Drawing.Point(612, 75)
        Me.chkIs23April.Name = "chkIs23April"
        Me.chkIs23April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23April.TabIndex = 88
        '
        'chkIs23May
        '
        Me.chkIs23May.Location = New System.Drawing.Point(652, 75)
        Me.chkIs23May.Name = "chkIs23May"
        Me.chkIs23May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23May.TabIndex = 89
        '
        'chkIs23June
        '
        Me.chkIs23June.Location = New System.Drawing.Point(692, 75)
        Me.chkIs23June.Name = "chkIs23June"
        Me.chkIs23June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23June.TabIndex = 90
        '
        'chkIs23July
        '
        Me.chkIs23July.Location = New System.Drawing.Point(732, 75)
        Me.chkIs23July.Name = "chkIs23July"
        Me.chkIs23July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23July.TabIndex = 91
        '
        'chkIs23Aug
        '
        Me.chkIs23Aug.Location = New System.Drawing.Point(772, 75)
        Me.chkIs23Aug.Name = "chkIs23Aug"
        Me.chkIs23Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Aug.TabIndex = 92
        '
        'chkIs23Sep
        '
        Me.chkIs23Sep.Location = New System.Drawing.Point(812, 75)
        Me.chkIs23Sep.Name = "chkIs23Sep"
        Me.chkIs23Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Sep.TabIndex = 93
        '
        'chkIs23Oct
        '
        Me.chkIs23Oct.Location = New System.Drawing.Point(852, 75)
        Me.chkIs23Oct.Name = "chkIs23Oct"
        Me.chkIs23Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Oct.TabIndex = 94
        '
        'chkIs23Nov
        '
        Me.chkIs23Nov.Location = New System.Drawing.Point(892, 75)
        Me.chkIs23Nov.Name = "chkIs23Nov"
        Me.chkIs23Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Nov.TabIndex = 95
        '
        'chkIs23Dec
        '
        Me.chkIs23Dec.Location = New System.Drawing.Point(932, 75)
        Me.chkIs23Dec.Name = "chkIs23Dec"
        Me.chkIs23Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23Dec.TabIndex = 96
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(5, 99)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(30, 14)
        Me.Label46.TabIndex = 97
        Me.Label46.Text = "24"
        '
        'txtL24_FirstName
        '
        Me.txtL24_FirstName.Location = New System.Drawing.Point(40, 96)
        Me.txtL24_FirstName.MaxLength = 20
        Me.txtL24_FirstName.Name = "txtL24_FirstName"
        Me.txtL24_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL24_FirstName.TabIndex = 98
        '
        'txtL24_MI
        '
        Me.txtL24_MI.Location = New System.Drawing.Point(122, 96)
        Me.txtL24_MI.MaxLength = 1
        Me.txtL24_MI.Name = "txtL24_MI"
        Me.txtL24_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL24_MI.TabIndex = 99
        '
        'txtL24_LastName
        '
        Me.txtL24_LastName.Location = New System.Drawing.Point(144, 96)
        Me.txtL24_LastName.MaxLength = 20
        Me.txtL24_LastName.Name = "txtL24_LastName"
        Me.txtL24_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL24_LastName.TabIndex = 100
        '
        'txtL24_Suffix
        '
        Me.txtL24_Suffix.Location = New System.Drawing.Point(236, 96)
        Me.txtL24_Suffix.MaxLength = 3
        Me.txtL24_Suffix.Name = "txtL24_Suffix"
        Me.txtL24_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL24_Suffix.TabIndex = 101
        '
        'txtL24_TIN
        '
        Me.txtL24_TIN.Location = New System.Drawing.Point(275, 96)
        Me.txtL24_TIN.MaxLength = 11
        Me.txtL24_TIN.Name = "txtL24_TIN"
        Me.txtL24_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL24_TIN.TabIndex = 102
        '
        'txtL24_Dob
        '
        Me.txtL24_Dob.Location = New System.Drawing.Point(360, 96)
        Me.txtL24_Dob.MaxLength = 10
        Me.txtL24_Dob.Name = "txtL24_Dob"
        Me.txtL24_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL24_Dob.TabIndex = 103
        '
        'chkIs24AllMonths
        '
        Me.chkIs24AllMonths.Location = New System.Drawing.Point(452, 99)
        Me.chkIs24AllMonths.Name = "chkIs24AllMonths"
        Me.chkIs24AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24AllMonths.TabIndex = 104
        '
        'chkIs24Jan
        '
        Me.chkIs24Jan.Location = New System.Drawing.Point(492, 99)
        Me.chkIs24Jan.Name = "chkIs24Jan"
        Me.chkIs24Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Jan.TabIndex = 105
        '
        'chkIs24Feb
        '
        Me.chkIs24Feb.Location = New System.Drawing.Point(532, 99)
        Me.chkIs24Feb.Name = "chkIs24Feb"
        Me.chkIs24Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Feb.TabIndex = 106
        '
        'chkIs24Mar
        '
        Me.chkIs24Mar.Location = New System.Drawing.Point(572, 99)
        Me.chkIs24Mar.Name = "chkIs24Mar"
        Me.chkIs24Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Mar.TabIndex = 107
        '
        'chkIs24April
        '
        Me.chkIs24April.Location = New System.Drawing.Point(612, 99)
        Me.chkIs24April.Name = "chkIs24April"
        Me.chkIs24April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24April.TabIndex = 108
        '
        'chkIs24May
        '
        Me.chkIs24May.Location = New System.Drawing.Point(652, 99)
        Me.chkIs24May.Name = "chkIs24May"
        Me.chkIs24May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24May.TabIndex = 109
        '
        'chkIs24June
        '
        Me.chkIs24June.Location = New System.Drawing.Point(692, 99)
        Me.chkIs24June.Name = "chkIs24June"
        Me.chkIs24June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24June.TabIndex = 110
        '
        'chkIs24July
        '
        Me.chkIs24July.Location = New System.Drawing.Point(732, 99)
        Me.chkIs24July.Name = "chkIs24July"
        Me.chkIs24July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24July.TabIndex = 111
        '
        'chkIs24Aug
        '
        Me.chkIs24Aug.Location = New System.Drawing.Point(772, 99)
        Me.chkIs24Aug.Name = "chkIs24Aug"
        Me.chkIs24Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Aug.TabIndex = 112
        '
        'chkIs24Sep
        '
        Me.chkIs24Sep.Location = New System.Drawing.Point(812, 99)
        Me.chkIs24Sep.Name = "chkIs24Sep"
        Me.chkIs24Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Sep.TabIndex = 113
        '
        'chkIs24Oct
        '
        Me.chkIs24Oct.Location = New System.Drawing.Point(852, 99)
        Me.chkIs24Oct.Name = "chkIs24Oct"
        Me.chkIs24Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Oct.TabIndex = 114
        '
        'chkIs24Nov
        '
        Me.chkIs24Nov.Location = New System.Drawing.Point(892, 99)
        Me.chkIs24Nov.Name = "chkIs24Nov"
        Me.chkIs24Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Nov.TabIndex = 115
        '
        'chkIs24Dec
        '
        Me.chkIs24Dec.Location = New System.Drawing.Point(932, 99)
        Me.chkIs24Dec.Name = "chkIs24Dec"
        Me.chkIs24Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Dec.TabIndex = 116
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(5, 123)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(30, 14)
        Me.Label47.TabIndex = 117
        Me.Label47.Text = "25"
        '
        'txtL25_FirstName
        '
        Me.txtL25_FirstName.Location = New System.Drawing.Point(40, 120)
        Me.txtL25_FirstName.MaxLength = 20
        Me.txtL25_FirstName.Name = "txtL25_FirstName"
        Me.txtL25_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL25_FirstName.TabIndex = 118
        '
        'txtL25_MI
        '
        Me.txtL25_MI.Location = New System.Drawing.Point(122, 120)
        Me.txtL25_MI.MaxLength = 1
        Me.txtL25_MI.Name = "txtL25_MI"
        Me.txtL25_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL25_MI.TabIndex = 119
        '
        'txtL25_LastName
        '
        Me.txtL25_LastName.Location = New System.Drawing.Point(144, 120)
        Me.txtL25_LastName.MaxLength = 20
        Me.txtL25_LastName.Name = "txtL25_LastName"
        Me.txtL25_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL25_LastName.TabIndex = 120
        '
        'txtL25_Suffix
        '
        Me.txtL25_Suffix.Location = New System.Drawing.Point(236, 120)
        Me.txtL25_Suffix.MaxLength = 3
        Me.txtL25_Suffix.Name = "txtL25_Suffix"
        Me.txtL25_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL25_Suffix.TabIndex = 121
        '
        'txtL25_TIN
        '
        Me.txtL25_TIN.Location = New System.Drawing.Point(275, 120)
        Me.txtL25_TIN.MaxLength = 11
        Me.txtL25_TIN.Name = "txtL25_TIN"
        Me.txtL25_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL25_TIN.TabIndex = 122
        '
        'txtL25_Dob
        '
        Me.txtL25_Dob.Location = New System.Drawing.Point(360, 120)
        Me.txtL25_Dob.MaxLength = 10
        Me.txtL25_Dob.Name = "txtL25_Dob"
        Me.txtL25_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL25_Dob.TabIndex = 123
        '
        'chkIs25AllMonths
        '
        Me.chkIs25AllMonths.Location = New System.Drawing.Point(452, 123)
        Me.chkIs25AllMonths.Name = "chkIs25AllMonths"
        Me.chkIs25AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25AllMonths.TabIndex = 124
        '
        'chkIs25Jan
        '
        Me.chkIs25Jan.Location = New System.Drawing.Point(492, 123)
        Me.chkIs25Jan.Name = "chkIs25Jan"
        Me.chkIs25Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Jan.TabIndex = 125
        '
        'chkIs25Feb
        '
        Me.chkIs25Feb.Location = New System.Drawing.Point(532, 123)
        Me.chkIs25Feb.Name = "chkIs25Feb"
        Me.chkIs25Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Feb.TabIndex = 126
        '
        'chkIs25Mar
        '
        Me.chkIs25Mar.Location = New System.Drawing.Point(572, 123)
        Me.chkIs25Mar.Name = "chkIs25Mar"
        Me.chkIs25Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Mar.TabIndex = 127
        '
        'chkIs25April
        '
        Me.chkIs25April.Location = New System.Drawing.Point(612, 123)
        Me.chkIs25April.Name = "chkIs25April"
        Me.chkIs25April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25April.TabIndex = 128
        '
        'chkIs25May
        '
        Me.chkIs25May.Location = New System.Drawing.Point(652, 123)
        Me.chkIs25May.Name = "chkIs25May"
        Me.chkIs25May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25May.TabIndex = 129
        '
        'chkIs25June
        '
        Me.chkIs25June.Location = New System.Drawing.Point(692, 123)
        Me.chkIs25June.Name = "chkIs25June"
        Me.chkIs25June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25June.TabIndex = 130
        '
        'chkIs25July
        '
        Me.chkIs25July.Location = New System.Drawing.Point(732, 123)
        Me.chkIs25July.Name = "chkIs25July"
        Me.chkIs25July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25July.TabIndex = 131
        '
        'chkIs25Aug
        '
        Me.chkIs25Aug.Location = New System.Drawing.Point(772, 123)
        Me.chkIs25Aug.Name = "chkIs25Aug"
        Me.chkIs25Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Aug.TabIndex = 132
        '
        'chkIs25Sep
        '
        Me.chkIs25Sep.Location = New System.Drawing.Point(812, 123)
        Me.chkIs25Sep.Name = "chkIs25Sep"
        Me.chkIs25Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Sep.TabIndex = 133
        '
        'chkIs25Oct
        '
        Me.chkIs25Oct.Location = New System.Drawing.Point(852, 123)
        Me.chkIs25Oct.Name = "chkIs25Oct"
        Me.chkIs25Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Oct.TabIndex = 134
        '
        'chkIs25Nov
        '
        Me.chkIs25Nov.Location = New System.Drawing.Point(892, 123)
        Me.chkIs25Nov.Name = "chkIs25Nov"
        Me.chkIs25Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Nov.TabIndex = 135
        '
        'chkIs25Dec
        '
        Me.chkIs25Dec.Location = New System.Drawing.Point(932, 123)
        Me.chkIs25Dec.Name = "chkIs25Dec"
        Me.chkIs25Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Dec.TabIndex = 136
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(5, 147)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(30, 14)
        Me.Label48.TabIndex = 137
        Me.Label48.Text = "26"
        '
        'txtL26_FirstName
        '
        Me.txtL26_FirstName.Location = New System.Drawing.Point(40, 144)
        Me.txtL26_FirstName.MaxLength = 20
        Me.txtL26_FirstName.Name = "txtL26_FirstName"
        Me.txtL26_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL26_FirstName.TabIndex = 138
        '
        'txtL26_MI
        '
        Me.txtL26_MI.Location = New System.Drawing.Point(122, 144)
        Me.txtL26_MI.MaxLength = 1
        Me.txtL26_MI.Name = "txtL26_MI"
        Me.txtL26_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL26_MI.TabIndex = 139
        '
        'txtL26_LastName
        '
        Me.txtL26_LastName.Location = New System.Drawing.Point(144, 144)
        Me.txtL26_LastName.MaxLength = 20
        Me.txtL26_LastName.Name = "txtL26_LastName"
        Me.txtL26_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL26_LastName.TabIndex = 140
        '
        'txtL26_Suffix
        '
        Me.txtL26_Suffix.Location = New System.Drawing.Point(236, 144)
        Me.txtL26_Suffix.MaxLength = 3
        Me.txtL26_Suffix.Name = "txtL26_Suffix"
        Me.txtL26_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL26_Suffix.TabIndex = 141
        '
        'txtL26_TIN
        '
        Me.txtL26_TIN.Location = New System.Drawing.Point(275, 144)
        Me.txtL26_TIN.MaxLength = 11
        Me.txtL26_TIN.Name = "txtL26_TIN"
        Me.txtL26_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL26_TIN.TabIndex = 142
        '
        'txtL26_Dob
        '
        Me.txtL26_Dob.Location = New System.Drawing.Point(360, 144)
        Me.txtL26_Dob.MaxLength = 10
        Me.txtL26_Dob.Name = "txtL26_Dob"
        Me.txtL26_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL26_Dob.TabIndex = 143
        '
        'chkIs26AllMonths
        '
        Me.chkIs26AllMonths.Location = New System.Drawing.Point(452, 147)
        Me.chkIs26AllMonths.Name = "chkIs26AllMonths"
        Me.chkIs26AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26AllMonths.TabIndex = 144
        '
        'chkIs26Jan
        '
        Me.chkIs26Jan.Location = New System.Drawing.Point(492, 147)
        Me.chkIs26Jan.Name = "chkIs26Jan"
        Me.chkIs26Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Jan.TabIndex = 145
        '
        'chkIs26Feb
        '
        Me.chkIs26Feb.Location = New System.Drawing.Point(532, 147)
        Me.chkIs26Feb.Name = "chkIs26Feb"
        Me.chkIs26Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Feb.TabIndex = 146
        '
        'chkIs26Mar
        '
        Me.chkIs26Mar.Location = New System.Drawing.Point(572, 147)
        Me.chkIs26Mar.Name = "chkIs26Mar"
        Me.chkIs26Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Mar.TabIndex = 147
        '
        'chkIs26April
        '
        Me.chkIs26April.Location = New System.Drawing.Point(612, 147)
        Me.chkIs26April.Name = "chkIs26April"
        Me.chkIs26April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26April.TabIndex = 148
        '
        'chkIs26May
        '
        Me.chkIs26May.Location = New System.Drawing.Point(652, 147)
        Me.chkIs26May.Name = "chkIs26May"
        Me.chkIs26May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26May.TabIndex = 149
        '
        'chkIs26June
        '
        Me.chkIs26June.Location = New System.Drawing.Point(692, 147)
        Me.chkIs26June.Name = "chkIs26June"
        Me.chkIs26June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26June.TabIndex = 150
        '
        'chkIs26July
        '
        Me.chkIs26July.Location = New System.Drawing.Point(732, 147)
        Me.chkIs26July.Name = "chkIs26July"
        Me.chkIs26July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26July.TabIndex = 151
        '
        'chkIs26Aug
        '
        Me.chkIs26Aug.Location = New System.Drawing.Point(772, 147)
        Me.chkIs26Aug.Name = "chkIs26Aug"
        Me.chkIs26Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Aug.TabIndex = 152
        '
        'chkIs26Sep
        '
        Me.chkIs26Sep.Location = New System.Drawing.Point(812, 147)
        Me.chkIs26Sep.Name = "chkIs26Sep"
        Me.chkIs26Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Sep.TabIndex = 153
        '
        'chkIs26Oct
        '
        Me.chkIs26Oct.Location = New System.Drawing.Point(852, 147)
        Me.chkIs26Oct.Name = "chkIs26Oct"
        Me.chkIs26Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Oct.TabIndex = 154
        '
        'chkIs26Nov
        '
        Me.chkIs26Nov.Location = New System.Drawing.Point(892, 147)
        Me.chkIs26Nov.Name = "chkIs26Nov"
        Me.chkIs26Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Nov.TabIndex = 155
        '
        'chkIs26Dec
        '
        Me.chkIs26Dec.Location = New System.Drawing.Point(932, 147)
        Me.chkIs26Dec.Name = "chkIs26Dec"
        Me.chkIs26Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs26Dec.TabIndex = 156
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(5, 171)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(30, 14)
        Me.Label49.TabIndex = 157
        Me.Label49.Text = "27"
        '
        'txtL27_FirstName
        '
        Me.txtL27_FirstName.Location = New System.Drawing.Point(40, 168)
        Me.txtL27_FirstName.MaxLength = 20
        Me.txtL27_FirstName.Name = "txtL27_FirstName"
        Me.txtL27_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL27_FirstName.TabIndex = 158
        '
        'txtL27_MI
        '
        Me.txtL27_MI.Location = New System.Drawing.Point(122, 168)
        Me.txtL27_MI.MaxLength = 1
        Me.txtL27_MI.Name = "txtL27_MI"
        Me.txtL27_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL27_MI.TabIndex = 159
        '
        'txtL27_LastName
        '
        Me.txtL27_LastName.Location = New System.Drawing.Point(144, 168)
        Me.txtL27_LastName.MaxLength = 20
        Me.txtL27_LastName.Name = "txtL27_LastName"
        Me.txtL27_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL27_LastName.TabIndex = 160
        '
        'txtL27_Suffix
        '
        Me.txtL27_Suffix.Location = New System.Drawing.Point(236, 168)
        Me.txtL27_Suffix.MaxLength = 3
        Me.txtL27_Suffix.Name = "txtL27_Suffix"
        Me.txtL27_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL27_Suffix.TabIndex = 161
        '
        'txtL27_TIN
        '
        Me.txtL27_TIN.Location = New System.Drawing.Point(275, 168)
        Me.txtL27_TIN.MaxLength = 11
        Me.txtL27_TIN.Name = "txtL27_TIN"
        Me.txtL27_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL27_TIN.TabIndex = 162
        '
        'txtL27_Dob
        '
        Me.txtL27_Dob.Location = New System.Drawing.Point(360, 168)
        Me.txtL27_Dob.MaxLength = 10
        Me.txtL27_Dob.Name = "txtL27_Dob"
        Me.txtL27_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL27_Dob.TabIndex = 163
        '
        'chkIs27AllMonths
        '
        Me.chkIs27AllMonths.Location = New System.Drawing.Point(452, 171)
        Me.chkIs27AllMonths.Name = "chkIs27AllMonths"
        Me.chkIs27AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27AllMonths.TabIndex = 164
        '
        'chkIs27Jan
        '
        Me.chkIs27Jan.Location = New System.Drawing.Point(492, 171)
        Me.chkIs27Jan.Name = "chkIs27Jan"
        Me.chkIs27Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Jan.TabIndex = 165
        '
        'chkIs27Feb
        '
        Me.chkIs27Feb.Location = New System.Drawing.Point(532, 171)
        Me.chkIs27Feb.Name = "chkIs27Feb"
        Me.chkIs27Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Feb.TabIndex = 166
        '
        'chkIs27Mar
        '
        Me.chkIs27Mar.Location = New System.Drawing.Point(572, 171)
        Me.chkIs27Mar.Name = "chkIs27Mar"
        Me.chkIs27Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Mar.TabIndex = 167
        '
        'chkIs27April
        '
        Me.chkIs27April.Location = New System.Drawing.Point(612, 171)
        Me.chkIs27April.Name = "chkIs27April"
        Me.chkIs27April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27April.TabIndex = 168
        '
        'chkIs27May
        '
        Me.chkIs27May.Location = New System.Drawing.Point(652, 171)
        Me.chkIs27May.Name = "chkIs27May"
        Me.chkIs27May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27May.TabIndex = 169
        '
        'chkIs27June
        '
        Me.chkIs27June.Location = New System.Drawing.Point(692, 171)
        Me.chkIs27June.Name = "chkIs27June"
        Me.chkIs27June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27June.TabIndex = 170
        '
        'chkIs27July
        '
        Me.chkIs27July.Location = New System.Drawing.Point(732, 171)
        Me.chkIs27July.Name = "chkIs27July"
        Me.chkIs27July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27July.TabIndex = 171
        '
        'chkIs27Aug
        '
        Me.chkIs27Aug.Location = New System.Drawing.Point(772, 171)
        Me.chkIs27Aug.Name = "chkIs27Aug"
        Me.chkIs27Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Aug.TabIndex = 172
        '
        'chkIs27Sep
        '
        Me.chkIs27Sep.Location = New System.Drawing.Point(812, 171)
        Me.chkIs27Sep.Name = "chkIs27Sep"
        Me.chkIs27Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Sep.TabIndex = 173
        '
        'chkIs27Oct
        '
        Me.chkIs27Oct.Location = New System.Drawing.Point(852, 171)
        Me.chkIs27Oct.Name = "chkIs27Oct"
        Me.chkIs27Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Oct.TabIndex = 174
        '
        'chkIs27Nov
        '
        Me.chkIs27Nov.Location = New System.Drawing.Point(892, 171)
        Me.chkIs27Nov.Name = "chkIs27Nov"
        Me.chkIs27Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Nov.TabIndex = 175
        '
        'chkIs27Dec
        '
        Me.chkIs27Dec.Location = New System.Drawing.Point(932, 171)
        Me.chkIs27Dec.Name = "chkIs27Dec"
        Me.chkIs27Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs27Dec.TabIndex = 176
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(5, 195)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(30, 14)
        Me.Label50.TabIndex = 177
        Me.Label50.Text = "28"
        '
        'txtL28_FirstName
        '
        Me.txtL28_FirstName.Location = New System.Drawing.Point(40, 192)
        Me.txtL28_FirstName.MaxLength = 20
        Me.txtL28_FirstName.Name = "txtL28_FirstName"
        Me.txtL28_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL28_FirstName.TabIndex = 178
        '
        'txtL28_MI
        '
        Me.txtL28_MI.Location = New System.Drawing.Point(122, 192)
        Me.txtL28_MI.MaxLength = 1
        Me.txtL28_MI.Name = "txtL28_MI"
        Me.txtL28_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL28_MI.TabIndex = 179
        '
        'txtL28_LastName
        '
        Me.txtL28_LastName.Location = New System.Drawing.Point(144, 192)
        Me.txtL28_LastName.MaxLength = 20
        Me.txtL28_LastName.Name = "txtL28_LastName"
        Me.txtL28_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL28_LastName.TabIndex = 180
        '
        'txtL28_Suffix
        '
        Me.txtL28_Suffix.Location = New System.Drawing.Point(236, 192)
        Me.txtL28_Suffix.MaxLength = 3
        Me.txtL28_Suffix.Name = "txtL28_Suffix"
        Me.txtL28_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL28_Suffix.TabIndex = 181
        '
        'txtL28_TIN
        '
        Me.txtL28_TIN.Location = New System.Drawing.Point(275, 192)
        Me.txtL28_TIN.MaxLength = 11
        Me.txtL28_TIN.Name = "txtL28_TIN"
        Me.txtL28_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL28_TIN.TabIndex = 182
        '
        'txtL28_Dob
        '
        Me.txtL28_Dob.Location = New System.Drawing.Point(360, 192)
        Me.txtL28_Dob.MaxLength = 10
        Me.txtL28_Dob.Name = "txtL28_Dob"
        Me.txtL28_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL28_Dob.TabIndex = 183
        '
        'chkIs28AllMonths
        '
        Me.chkIs28AllMonths.Location = New System.Drawing.Point(452, 195)
        Me.chkIs28AllMonths.Name = "chkIs28AllMonths"
        Me.chkIs28AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28AllMonths.TabIndex = 184
        '
        'chkIs28Jan
        '
        Me.chkIs28Jan.Location = New System.Drawing.Point(492, 195)
        Me.chkIs28Jan.Name = "chkIs28Jan"
        Me.chkIs28Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Jan.TabIndex = 185
        '
        'chkIs28Feb
        '
        Me.chkIs28Feb.Location = New System.Drawing.Point(532, 195)
        Me.chkIs28Feb.Name = "chkIs28Feb"
        Me.chkIs28Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Feb.TabIndex = 186
        '
        'chkIs28Mar
        '
        Me.chkIs28Mar.Location = New System.Drawing.Point(572, 195)
        Me.chkIs28Mar.Name = "chkIs28Mar"
        Me.chkIs28Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Mar.TabIndex = 187
        '
        'chkIs28April
        '
        Me.chkIs28April.Location = New System.Drawing.Point(612, 195)
        Me.chkIs28April.Name = "chkIs28April"
        Me.chkIs28April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28April.TabIndex = 188
        '
        'chkIs28May
        '
        Me.chkIs28May.Location = New System.Drawing.Point(652, 195)
        Me.chkIs28May.Name = "chkIs28May"
        Me.chkIs28May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28May.TabIndex = 189
        '
        'chkIs28June
        '
        Me.chkIs28June.Location = New System.Drawing.Point(692, 195)
        Me.chkIs28June.Name = "chkIs28June"
        Me.chkIs28June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28June.TabIndex = 190
        '
        'chkIs28July
        '
        Me.chkIs28July.Location = New System.Drawing.Point(732, 195)
        Me.chkIs28July.Name = "chkIs28July"
        Me.chkIs28July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28July.TabIndex = 191
        '
        'chkIs28Aug
        '
        Me.chkIs28Aug.Location = New System.Drawing.Point(772, 195)
        Me.chkIs28Aug.Name = "chkIs28Aug"
        Me.chkIs28Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Aug.TabIndex = 192
        '
        'chkIs28Sep
        '
        Me.chkIs28Sep.Location = New System.Drawing.Point(812, 195)
        Me.chkIs28Sep.Name = "chkIs28Sep"
        Me.chkIs28Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Sep.TabIndex = 193
        '
        'chkIs28Oct
        '
        Me.chkIs28Oct.Location = New System.Drawing.Point(852, 195)
        Me.chkIs28Oct.Name = "chkIs28Oct"
        Me.chkIs28Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Oct.TabIndex = 194
        '
        'chkIs28Nov
        '
        Me.chkIs28Nov.Location = New System.Drawing.Point(892, 195)
        Me.chkIs28Nov.Name = "chkIs28Nov"
        Me.chkIs28Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Nov.TabIndex = 195
        '
        'chkIs28Dec
        '
        Me.chkIs28Dec.Location = New System.Drawing.Point(932, 195)
        Me.chkIs28Dec.Name = "chkIs28Dec"
        Me.chkIs28Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs28Dec.TabIndex = 196
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(5, 219)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(30, 14)
        Me.Label51.TabIndex = 197
        Me.Label51.Text = "29"
        '
        'txtL29_FirstName
        '
        Me.txtL29_FirstName.Location = New System.Drawing.Point(40, 216)
        Me.txtL29_FirstName.MaxLength = 20
        Me.txtL29_FirstName.Name = "txtL29_FirstName"
        Me.txtL29_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL29_FirstName.TabIndex = 198
        '
        'txtL29_MI
        '
        Me.txtL29_MI.Location = New System.Drawing.Point(122, 216)
        Me.txtL29_MI.MaxLength = 1
        Me.txtL29_MI.Name = "txtL29_MI"
        Me.txtL29_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL29_MI.TabIndex = 199
        '
        'txtL29_LastName
        '
        Me.txtL29_LastName.Location = New System.Drawing.Point(144, 216)
        Me.txtL29_LastName.MaxLength = 20
        Me.txtL29_LastName.Name = "txtL29_LastName"
        Me.txtL29_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL29_LastName.TabIndex = 200
        '
        'txtL29_Suffix
        '
        Me.txtL29_Suffix.Location = New System.Drawing.Point(236, 216)
        Me.txtL29_Suffix.MaxLength = 3
        Me.txtL29_Suffix.Name = "txtL29_Suffix"
        Me.txtL29_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL29_Suffix.TabIndex = 201
        '
        'txtL29_TIN
        '
        Me.txtL29_TIN.Location = New System.Drawing.Point(275, 216)
        Me.txtL29_TIN.MaxLength = 11
        Me.txtL29_TIN.Name = "txtL29_TIN"
        Me.txtL29_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL29_TIN.TabIndex = 202
        '
        'txtL29_Dob
        '
        Me.txtL29_Dob.Location = New System.Drawing.Point(360, 216)
        Me.txtL29_Dob.MaxLength = 10
        Me.txtL29_Dob.Name = "txtL29_Dob"
        Me.txtL29_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL29_Dob.TabIndex = 203
        '
        'chkIs29AllMonths
        '
        Me.chkIs29AllMonths.Location = New System.Drawing.Point(452, 219)
        Me.chkIs29AllMonths.Name = "chkIs29AllMonths"
        Me.chkIs29AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29AllMonths.TabIndex = 204
        '
        'chkIs29Jan
        '
        Me.chkIs29Jan.Location = New System.Drawing.Point(492, 219)
        Me.chkIs29Jan.Name = "chkIs29Jan"
        Me.chkIs29Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Jan.TabIndex = 205
        '
        'chkIs29Feb
        '
        Me.chkIs29Feb.Location = New System.Drawing.Point(532, 219)
        Me.chkIs29Feb.Name = "chkIs29Feb"
        Me.chkIs29Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Feb.TabIndex = 206
        '
        'chkIs29Mar
        '
        Me.chkIs29Mar.Location = New System.Drawing.Point(572, 219)
        Me.chkIs29Mar.Name = "chkIs29Mar"
        Me.chkIs29Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Mar.TabIndex = 207
        '
        'chkIs29April
        '
        Me.chkIs29April.Location = New System.Drawing.Point(612, 219)
        Me.chkIs29April.Name = "chkIs29April"
        Me.chkIs29April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29April.TabIndex = 208
        '
        'chkIs29May
        '
        Me.chkIs29May.Location = New System.Drawing.Point(652, 219)
        Me.chkIs29May.Name = "chkIs29May"
        Me.chkIs29May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29May.TabIndex = 209
        '
        'chkIs29June
        '
        Me.chkIs29June.Location = New System.Drawing.Point(692, 219)
        Me.chkIs29June.Name = "chkIs29June"
        Me.chkIs29June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29June.TabIndex = 210
        '
        'chkIs29July
        '
        Me.chkIs29July.Location = New System.Drawing.Point(732, 219)
        Me.chkIs29July.Name = "chkIs29July"
        Me.chkIs29July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29July.TabIndex = 211
        '
        'chkIs29Aug
        '
        Me.chkIs29Aug.Location = New System.Drawing.Point(772, 219)
        Me.chkIs29Aug.Name = "chkIs29Aug"
        Me.chkIs29Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Aug.TabIndex = 212
        '
        'chkIs29Sep
        '
        Me.chkIs29Sep.Location = New System.Drawing.Point(812, 219)
        Me.chkIs29Sep.Name = "chkIs29Sep"
        Me.chkIs29Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Sep.TabIndex = 213
        '
        'chkIs29Oct
        '
        Me.chkIs29Oct.Location = New System.Drawing.Point(852, 219)
        Me.chkIs29Oct.Name = "chkIs29Oct"
        Me.chkIs29Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Oct.TabIndex = 214
        '
        'chkIs29Nov
        '
        Me.chkIs29Nov.Location = New System.Drawing.Point(892, 219)
        Me.chkIs29Nov.Name = "chkIs29Nov"
        Me.chkIs29Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Nov.TabIndex = 215
        '
        'chkIs29Dec
        '
        Me.chkIs29Dec.Location = New System.Drawing.Point(932, 219)
        Me.chkIs29Dec.Name = "chkIs29Dec"
        Me.chkIs29Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs29Dec.TabIndex = 216
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(5, 243)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(30, 14)
        Me.Label52.TabIndex = 217
        Me.Label52.Text = "30"
        '
        'txtL30_FirstName
        '
        Me.txtL30_FirstName.Location = New System.Drawing.Point(40, 240)
        Me.txtL30_FirstName.MaxLength = 20
        Me.txtL30_FirstName.Name = "txtL30_FirstName"
        Me.txtL30_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL30_FirstName.TabIndex = 218
        '
        'txtL30_MI
        '
        Me.txtL30_MI.Location = New System.Drawing.Point(122, 240)
        Me.txtL30_MI.MaxLength = 1
        Me.txtL30_MI.Name = "txtL30_MI"
        Me.txtL30_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL30_MI.TabIndex = 219
        '
        'txtL30_LastName
        '
        Me.txtL30_LastName.Location = New System.Drawing.Point(144, 240)
        Me.txtL30_LastName.MaxLength = 20
        Me.txtL30_LastName.Name = "txtL30_LastName"
        Me.txtL30_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL30_LastName.TabIndex = 220
        '
        'txtL30_Suffix
        '
        Me.txtL30_Suffix.Location = New System.Drawing.Point(236, 240)
        Me.txtL30_Suffix.MaxLength = 3
        Me.txtL30_Suffix.Name = "txtL30_Suffix"
        Me.txtL30_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL30_Suffix.TabIndex = 221
        '
        'txtL30_TIN
        '
        Me.txtL30_TIN.Location = New System.Drawing.Point(275, 240)
        Me.txtL30_TIN.MaxLength = 11
        Me.txtL30_TIN.Name = "txtL30_TIN"
        Me.txtL30_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL30_TIN.TabIndex = 222
        '
        'txtL30_Dob
        '
        Me.txtL30_Dob.Location = New System.Drawing.Point(360, 240)
        Me.txtL30_Dob.MaxLength = 10
        Me.txtL30_Dob.Name = "txtL30_Dob"
        Me.txtL30_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL30_Dob.TabIndex = 223
        '
        'chkIs30AllMonths
        '
        Me.chkIs30AllMonths.Location = New System.Drawing.Point(452, 243)
        Me.chkIs30AllMonths.Name = "chkIs30AllMonths"
        Me.chkIs30AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30AllMonths.TabIndex = 224
        '
        'chkIs30Jan
        '
        Me.chkIs30Jan.Location = New System.Drawing.Point(492, 243)
        Me.chkIs30Jan.Name = "chkIs30Jan"
        Me.chkIs30Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Jan.TabIndex = 225
        '
        'chkIs30Feb
        '
        Me.chkIs30Feb.Location = New System.Drawing.Point(532, 243)
        Me.chkIs30Feb.Name = "chkIs30Feb"
        Me.chkIs30Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Feb.TabIndex = 226
        '
        'chkIs30Mar
        '
        Me.chkIs30Mar.Location = New System.Drawing.Point(572, 243)
        Me.chkIs30Mar.Name = "chkIs30Mar"
        Me.chkIs30Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Mar.TabIndex = 227
        '
        'chkIs30April
        '
        Me.chkIs30April.Location = New System.Drawing.Point(612, 243)
        Me.chkIs30April.Name = "chkIs30April"
        Me.chkIs30April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30April.TabIndex = 228
        '
        'chkIs30May
        '
        Me.chkIs30May.Location = New System.Drawing.Point(652, 243)
        Me.chkIs30May.Name = "chkIs30May"
        Me.chkIs30May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30May.TabIndex = 229
        '
        'chkIs30June
        '
        Me.chkIs30June.Location = New System.Drawing.Point(692, 243)
        Me.chkIs30June.Name = "chkIs30June"
        Me.chkIs30June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30June.TabIndex = 230
        '
        'chkIs30July
        '
        Me.chkIs30July.Location = New System.Drawing.Point(732, 243)
        Me.chkIs30July.Name = "chkIs30July"
        Me.chkIs30July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30July.TabIndex = 231
        '
        'chkIs30Aug
        '
        Me.chkIs30Aug.Location = New System.Drawing.Point(772, 243)
        Me.chkIs30Aug.Name = "chkIs30Aug"
        Me.chkIs30Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Aug.TabIndex = 232
        '
        'chkIs30Sep
        '
        Me.chkIs30Sep.Location = New System.Drawing.Point(812, 243)
        Me.chkIs30Sep.Name = "chkIs30Sep"
        Me.chkIs30Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Sep.TabIndex = 233
        '
        'chkIs30Oct
        '
        Me.chkIs30Oct.Location = New System.Drawing.Point(852, 243)
        Me.chkIs30Oct.Name = "chkIs30Oct"
        Me.chkIs30Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Oct.TabIndex = 234
        '
        'chkIs30Nov
        '
        Me.chkIs30Nov.Location = New System.Drawing.Point(892, 243)
        Me.chkIs30Nov.Name = "chkIs30Nov"
        Me.chkIs30Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Nov.TabIndex = 235
        '
        'chkIs30Dec
        '
        Me.chkIs30Dec.Location = New System.Drawing.Point(932, 243)
        Me.chkIs30Dec.Name = "chkIs30Dec"
        Me.chkIs30Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs30Dec.TabIndex = 236
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(5, 267)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(30, 14)
        Me.Label53.TabIndex = 237
        Me.Label53.Text = "31"
        '
        'txtL31_FirstName
        '
        Me.txtL31_FirstName.Location = New System.Drawing.Point(40, 264)
        Me.txtL31_FirstName.MaxLength = 20
        Me.txtL31_FirstName.Name = "txtL31_FirstName"
        Me.txtL31_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL31_FirstName.TabIndex = 238
        '
        'txtL31_MI
        '
        Me.txtL31_MI.Location = New System.Drawing.Point(122, 264)
        Me.txtL31_MI.MaxLength = 1
        Me.txtL31_MI.Name = "txtL31_MI"
        Me.txtL31_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL31_MI.TabIndex = 239
        '
        'txtL31_LastName
        '
        Me.txtL31_LastName.Location = New System.Drawing.Point(144, 264)
        Me.txtL31_LastName.MaxLength = 20
        Me.txtL31_LastName.Name = "txtL31_LastName"
        Me.txtL31_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL31_LastName.TabIndex = 240
        '
        'txtL31_Suffix
        '
        Me.txtL31_Suffix.Location = New System.Drawing.Point(236, 264)
        Me.txtL31_Suffix.MaxLength = 3
        Me.txtL31_Suffix.Name = "txtL31_Suffix"
        Me.txtL31_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL31_Suffix.TabIndex = 241
        '
        'txtL31_TIN
        '
        Me.txtL31_TIN.Location = New System.Drawing.Point(275, 264)
        Me.txtL31_TIN.MaxLength = 11
        Me.txtL31_TIN.Name = "txtL31_TIN"
        Me.txtL31_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL31_TIN.TabIndex = 242
        '
        'txtL31_Dob
        '
        Me.txtL31_Dob.Location = New System.Drawing.Point(360, 264)
        Me.txtL31_Dob.MaxLength = 10
        Me.txtL31_Dob.Name = "txtL31_Dob"
        Me.txtL31_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL31_Dob.TabIndex = 243
        '
        'chkIs31AllMonths
        '
        Me.chkIs31AllMonths.Location = New System.Drawing.Point(452, 267)
        Me.chkIs31AllMonths.Name = "chkIs31AllMonths"
        Me.chkIs31AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31AllMonths.TabIndex = 244
        '
        'chkIs31Jan
        '
        Me.chkIs31Jan.Location = New System.Drawing.Point(492, 267)
        Me.chkIs31Jan.Name = "chkIs31Jan"
        Me.chkIs31Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Jan.TabIndex = 245
        '
        'chkIs31Feb
        '
        Me.chkIs31Feb.Location = New System.Drawing.Point(532, 267)
        Me.chkIs31Feb.Name = "chkIs31Feb"
        Me.chkIs31Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Feb.TabIndex = 246
        '
        'chkIs31Mar
        '
        Me.chkIs31Mar.Location = New System.Drawing.Point(572, 267)
        Me.chkIs31Mar.Name = "chkIs31Mar"
        Me.chkIs31Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Mar.TabIndex = 247
        '
        'chkIs31April
        '
        Me.chkIs31April.Location = New System.Drawing.Point(612, 267)
        Me.chkIs31April.Name = "chkIs31April"
        Me.chkIs31April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31April.TabIndex = 248
        '
        'chkIs31May
        '
        Me.chkIs31May.Location = New System.Drawing.Point(652, 267)
        Me.chkIs31May.Name = "chkIs31May"
        Me.chkIs31May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31May.TabIndex = 249
        '
        'chkIs31June
        '
        Me.chkIs31June.Location = New System.Drawing.Point(692, 267)
        Me.chkIs31June.Name = "chkIs31June"
        Me.chkIs31June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31June.TabIndex = 250
        '
        'chkIs31July
        '
        Me.chkIs31July.Location = New System.Drawing.Point(732, 267)
        Me.chkIs31July.Name = "chkIs31July"
        Me.chkIs31July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31July.TabIndex = 251
        '
        'chkIs31Aug
        '
        Me.chkIs31Aug.Location = New System.Drawing.Point(772, 267)
        Me.chkIs31Aug.Name = "chkIs31Aug"
        Me.chkIs31Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Aug.TabIndex = 252
        '
        'chkIs31Sep
        '
        Me.chkIs31Sep.Location = New System.Drawing.Point(812, 267)
        Me.chkIs31Sep.Name = "chkIs31Sep"
        Me.chkIs31Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Sep.TabIndex = 253
        '
        'chkIs31Oct
        '
        Me.chkIs31Oct.Location = New System.Drawing.Point(852, 267)
        Me.chkIs31Oct.Name = "chkIs31Oct"
        Me.chkIs31Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Oct.TabIndex = 254
        '
        'chkIs31Nov
        '
        Me.chkIs31Nov.Location = New System.Drawing.Point(892, 267)
        Me.chkIs31Nov.Name = "chkIs31Nov"
        Me.chkIs31Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Nov.TabIndex = 255
        '
        'chkIs31Dec
        '
        Me.chkIs31Dec.Location = New System.Drawing.Point(932, 267)
        Me.chkIs31Dec.Name = "chkIs31Dec"
        Me.chkIs31Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs31Dec.TabIndex = 256
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(5, 291)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(30, 14)
        Me.Label54.TabIndex = 257
        Me.Label54.Text = "32"
        '
        'txtL32_FirstName
        '
        Me.txtL32_FirstName.Location = New System.Drawing.Point(40, 288)
        Me.txtL32_FirstName.MaxLength = 20
        Me.txtL32_FirstName.Name = "txtL32_FirstName"
        Me.txtL32_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL32_FirstName.TabIndex = 258
        '
        'txtL32_MI
        '
        Me.txtL32_MI.Location = New System.Drawing.Point(122, 288)
        Me.txtL32_MI.MaxLength = 1
        Me.txtL32_MI.Name = "txtL32_MI"
        Me.txtL32_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL32_MI.TabIndex = 259
        '
        'txtL32_LastName
        '
        Me.txtL32_LastName.Location = New System.Drawing.Point(144, 288)
        Me.txtL32_LastName.MaxLength = 20
        Me.txtL32_LastName.Name = "txtL32_LastName"
        Me.txtL32_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL32_LastName.TabIndex = 260
        '
        'txtL32_Suffix
        '
        Me.txtL32_Suffix.Location = New System.Drawing.Point(236, 288)
        Me.txtL32_Suffix.MaxLength = 3
        Me.txtL32_Suffix.Name = "txtL32_Suffix"
        Me.txtL32_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL32_Suffix.TabIndex = 261
        '
        'txtL32_TIN
        '
        Me.txtL32_TIN.Location = New System.Drawing.Point(275, 288)
        Me.txtL32_TIN.MaxLength = 11
        Me.txtL32_TIN.Name = "txtL32_TIN"
        Me.txtL32_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL32_TIN.TabIndex = 262
        '
        'txtL32_Dob
        '
        Me.txtL32_Dob.Location = New System.Drawing.Point(360, 288)
        Me.txtL32_Dob.MaxLength = 10
        Me.txtL32_Dob.Name = "txtL32_Dob"
        Me.txtL32_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL32_Dob.TabIndex = 263
        '
        'chkIs32AllMonths
        '
        Me.chkIs32AllMonths.Location = New System.Drawing.Point(452, 291)
        Me.chkIs32AllMonths.Name = "chkIs32AllMonths"
        Me.chkIs32AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32AllMonths.TabIndex = 264
        '
        'chkIs32Jan
        '
        Me.chkIs32Jan.Location = New System.Drawing.Point(492, 291)
        Me.chkIs32Jan.Name = "chkIs32Jan"
        Me.chkIs32Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Jan.TabIndex = 265
        '
        'chkIs32Feb
        '
        Me.chkIs32Feb.Location = New System.Drawing.Point(532, 291)
        Me.chkIs32Feb.Name = "chkIs32Feb"
        Me.chkIs32Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Feb.TabIndex = 266
        '
        'chkIs32Mar
        '
        Me.chkIs32Mar.Location = New System.Drawing.Point(572, 291)
        Me.chkIs32Mar.Name = "chkIs32Mar"
        Me.chkIs32Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Mar.TabIndex = 267
        '
        'chkIs32April
        '
        Me.chkIs32April.Location = New System.Drawing.Point(612, 291)
        Me.chkIs32April.Name = "chkIs32April"
        Me.chkIs32April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32April.TabIndex = 268
        '
        'chkIs32May
        '
        Me.chkIs32May.Location = New System.Drawing.Point(652, 291)
        Me.chkIs32May.Name = "chkIs32May"
        Me.chkIs32May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32May.TabIndex = 269
        '
        'chkIs32June
        '
        Me.chkIs32June.Location = New System.Drawing.Point(692, 291)
        Me.chkIs32June.Name = "chkIs32June"
        Me.chkIs32June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32June.TabIndex = 270
        '
        'chkIs32July
        '
        Me.chkIs32July.Location = New System.Drawing.Point(732, 291)
        Me.chkIs32July.Name = "chkIs32July"
        Me.chkIs32July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32July.TabIndex = 271
        '
        'chkIs32Aug
        '
        Me.chkIs32Aug.Location = New System.Drawing.Point(772, 291)
        Me.chkIs32Aug.Name = "chkIs32Aug"
        Me.chkIs32Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Aug.TabIndex = 272
        '
        'chkIs32Sep
        '
        Me.chkIs32Sep.Location = New System.Drawing.Point(812, 291)
        Me.chkIs32Sep.Name = "chkIs32Sep"
        Me.chkIs32Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Sep.TabIndex = 273
        '
        'chkIs32Oct
        '
        Me.chkIs32Oct.Location = New System.Drawing.Point(852, 291)
        Me.chkIs32Oct.Name = "chkIs32Oct"
        Me.chkIs32Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Oct.TabIndex = 274
        '
        'chkIs32Nov
        '
        Me.chkIs32Nov.Location = New System.Drawing.Point(892, 291)
        Me.chkIs32Nov.Name = "chkIs32Nov"
        Me.chkIs32Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Nov.TabIndex = 275
        '
        'chkIs32Dec
        '
        Me.chkIs32Dec.Location = New System.Drawing.Point(932, 291)
        Me.chkIs32Dec.Name = "chkIs32Dec"
        Me.chkIs32Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs32Dec.TabIndex = 276
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(5, 315)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(30, 14)
        Me.Label55.TabIndex = 277
        Me.Label55.Text = "33"
        '
        'txtL33_FirstName
        '
        Me.txtL33_FirstName.Location = New System.Drawing.Point(40, 312)
        Me.txtL33_FirstName.MaxLength = 20
        Me.txtL33_FirstName.Name = "txtL33_FirstName"
        Me.txtL33_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL33_FirstName.TabIndex = 278
        '
        'txtL33_MI
        '
        Me.txtL33_MI.Location = New System.Drawing.Point(122, 312)
        Me.txtL33_MI.MaxLength = 1
        Me.txtL33_MI.Name = "txtL33_MI"
        Me.txtL33_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL33_MI.TabIndex = 279
        '
        'txtL33_LastName
        '
        Me.txtL33_LastName.Location = New System.Drawing.Point(144, 312)
        Me.txtL33_LastName.MaxLength = 20
        Me.txtL33_LastName.Name = "txtL33_LastName"
        Me.txtL33_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL33_LastName.TabIndex = 280
        '
        'txtL33_Suffix
        '
        Me.txtL33_Suffix.Location = New System.Drawing.Point(236, 312)
        Me.txtL33_Suffix.MaxLength = 3
        Me.txtL33_Suffix.Name = "txtL33_Suffix"
        Me.txtL33_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL33_Suffix.TabIndex = 281
        '
        'txtL33_TIN
        '
        Me.txtL33_TIN.Location = New System.Drawing.Point(275, 312)
        Me.txtL33_TIN.MaxLength = 11
        Me.txtL33_TIN.Name = "txtL33_TIN"
        Me.txtL33_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL33_TIN.TabIndex = 282
        '
        'txtL33_Dob
        '
        Me.txtL33_Dob.Location = New System.Drawing.Point(360, 312)
        Me.txtL33_Dob.MaxLength = 10
        Me.txtL33_Dob.Name = "txtL33_Dob"
        Me.txtL33_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL33_Dob.TabIndex = 283
        '
        'chkIs33AllMonths
        '
        Me.chkIs33AllMonths.Location = New System.Drawing.Point(452, 315)
        Me.chkIs33AllMonths.Name = "chkIs33AllMonths"
        Me.chkIs33AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33AllMonths.TabIndex = 284
        '
        'chkIs33Jan
        '
        Me.chkIs33Jan.Location = New System.Drawing.Point(492, 315)
        Me.chkIs33Jan.Name = "chkIs33Jan"
        Me.chkIs33Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Jan.TabIndex = 285
        '
        'chkIs33Feb
        '
        Me.chkIs33Feb.Location = New System.Drawing.Point(532, 315)
        Me.chkIs33Feb.Name = "chkIs33Feb"
        Me.chkIs33Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Feb.TabIndex = 286
        '
        'chkIs33Mar
        '
        Me.chkIs33Mar.Location = New System.Drawing.Point(572, 315)
        Me.chkIs33Mar.Name = "chkIs33Mar"
        Me.chkIs33Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Mar.TabIndex = 287
        '
        'chkIs33April
        '
        Me.chkIs33April.Location = New System.Drawing.Point(612, 315)
        Me.chkIs33April.Name = "chkIs33April"
        Me.chkIs33April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33April.TabIndex = 288
        '
        'chkIs33May
        '
        Me.chkIs33May.Location = New System.Drawing.Point(652, 315)
        Me.chkIs33May.Name = "chkIs33May"
        Me.chkIs33May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33May.TabIndex = 289
        '
        'chkIs33June
        '
        Me.chkIs33June.Location = New System.Drawing.Point(692, 315)
        Me.chkIs33June.Name = "chkIs33June"
        Me.chkIs33June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33June.TabIndex = 290
        '
        'chkIs33July
        '
        Me.chkIs33July.Location = New System.Drawing.Point(732, 315)
        Me.chkIs33July.Name = "chkIs33July"
        Me.chkIs33July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33July.TabIndex = 291
        '
        'chkIs33Aug
        '
        Me.chkIs33Aug.Location = New System.Drawing.Point(772, 315)
        Me.chkIs33Aug.Name = "chkIs33Aug"
        Me.chkIs33Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Aug.TabIndex = 292
        '
        'chkIs33Sep
        '
        Me.chkIs33Sep.Location = New System.Drawing.Point(812, 315)
        Me.chkIs33Sep.Name = "chkIs33Sep"
        Me.chkIs33Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Sep.TabIndex = 293
        '
        'chkIs33Oct
        '
        Me.chkIs33Oct.Location = New System.Drawing.Point(852, 315)
        Me.chkIs33Oct.Name = "chkIs33Oct"
        Me.chkIs33Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Oct.TabIndex = 294
        '
        'chkIs33Nov
        '
        Me.chkIs33Nov.Location = New System.Drawing.Point(892, 315)
        Me.chkIs33Nov.Name = "chkIs33Nov"
        Me.chkIs33Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Nov.TabIndex = 295
        '
        'chkIs33Dec
        '
        Me.chkIs33Dec.Location = New System.Drawing.Point(932, 315)
        Me.chkIs33Dec.Name = "chkIs33Dec"
        Me.chkIs33Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs33Dec.TabIndex = 296
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(5, 339)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(30, 14)
        Me.Label56.TabIndex = 297
        Me.Label56.Text = "34"
        '
        'txtL34_FirstName
        '
        Me.txtL34_FirstName.Location = New System.Drawing.Point(40, 336)
        Me.txtL34_FirstName.MaxLength = 20
        Me.txtL34_FirstName.Name = "txtL34_FirstName"
        Me.txtL34_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL34_FirstName.TabIndex = 298
        '
        'txtL34_MI
        '
        Me.txtL34_MI.Location = New System.Drawing.Point(122, 336)
        Me.txtL34_MI.MaxLength = 1
        Me.txtL34_MI.Name = "txtL34_MI"
        Me.txtL34_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL34_MI.TabIndex = 299
        '
        'txtL34_LastName
        '
        Me.txtL34_LastName.Location = New System.Drawing.Point(144, 336)
        Me.txtL34_LastName.MaxLength = 20
        Me.txtL34_LastName.Name = "txtL34_LastName"
        Me.txtL34_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL34_LastName.TabIndex = 300
        '
        'txtL34_Suffix
        '
        Me.txtL34_Suffix.Location = New System.Drawing.Point(236, 336)
        Me.txtL34_Suffix.MaxLength = 3
        Me.txtL34_Suffix.Name = "txtL34_Suffix"
        Me.txtL34_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL34_Suffix.TabIndex = 301
        '
        'txtL34_TIN
        '
        Me.txtL34_TIN.Location = New System.Drawing.Point(275, 336)
        Me.txtL34_TIN.MaxLength = 11
        Me.txtL34_TIN.Name = "txtL34_TIN"
        Me.txtL34_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL34_TIN.TabIndex = 302
        '
        'txtL34_Dob
        '
        Me.txtL34_Dob.Location = New System.Drawing.Point(360, 336)
        Me.txtL34_Dob.MaxLength = 10
        Me.txtL34_Dob.Name = "txtL34_Dob"
        Me.txtL34_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL34_Dob.TabIndex = 303
        '
        'chkIs34AllMonths
        '
        Me.chkIs34AllMonths.Location = New System.Drawing.Point(452, 339)
        Me.chkIs34AllMonths.Name = "chkIs34AllMonths"
        Me.chkIs34AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34AllMonths.TabIndex = 304
        '
        'chkIs34Jan
        '
        Me.chkIs34Jan.Location = New System.Drawing.Point(492, 339)
        Me.chkIs34Jan.Name = "chkIs34Jan"
        Me.chkIs34Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Jan.TabIndex = 305
        '
        'chkIs34Feb
        '
        Me.chkIs34Feb.Location = New System.Drawing.Point(532, 339)
        Me.chkIs34Feb.Name = "chkIs34Feb"
        Me.chkIs34Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Feb.TabIndex = 306
        '
        'chkIs34Mar
        '
        Me.chkIs34Mar.Location = New System.Drawing.Point(572, 339)
        Me.chkIs34Mar.Name = "chkIs34Mar"
        Me.chkIs34Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Mar.TabIndex = 307
        '
        'chkIs34April
        '
        Me.chkIs34April.Location = New System.Drawing.Point(612, 339)
        Me.chkIs34April.Name = "chkIs34April"
        Me.chkIs34April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34April.TabIndex = 308
        '
        'chkIs34May
        '
        Me.chkIs34May.Location = New System.Drawing.Point(652, 339)
        Me.chkIs34May.Name = "chkIs34May"
        Me.chkIs34May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34May.TabIndex = 309
        '
        'chkIs34June
        '
        Me.chkIs34June.Location = New System.Drawing.Point(692, 339)
        Me.chkIs34June.Name = "chkIs34June"
        Me.chkIs34June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34June.TabIndex = 310
        '
        'chkIs34July
        '
        Me.chkIs34July.Location = New System.Drawing.Point(732, 339)
        Me.chkIs34July.Name = "chkIs34July"
        Me.chkIs34July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34July.TabIndex = 311
        '
        'chkIs34Aug
        '
        Me.chkIs34Aug.Location = New System.Drawing.Point(772, 339)
        Me.chkIs34Aug.Name = "chkIs34Aug"
        Me.chkIs34Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Aug.TabIndex = 312
        '
        'chkIs34Sep
        '
        Me.chkIs34Sep.Location = New System.Drawing.Point(812, 339)
        Me.chkIs34Sep.Name = "chkIs34Sep"
        Me.chkIs34Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Sep.TabIndex = 313
        '
        'chkIs34Oct
        '
        Me.chkIs34Oct.Location = New System.Drawing.Point(852, 339)
        Me.chkIs34Oct.Name = "chkIs34Oct"
        Me.chkIs34Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Oct.TabIndex = 314
        '
        'chkIs34Nov
        '
        Me.chkIs34Nov.Location = New System.Drawing.Point(892, 339)
        Me.chkIs34Nov.Name = "chkIs34Nov"
        Me.chkIs34Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Nov.TabIndex = 315
        '
        'chkIs34Dec
        '
        Me.chkIs34Dec.Location = New System.Drawing.Point(932, 339)
        Me.chkIs34Dec.Name = "chkIs34Dec"
        Me.chkIs34Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs34Dec.TabIndex = 316
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(5, 363)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(30, 14)
        Me.Label57.TabIndex = 317
        Me.Label57.Text = "35"
        '
        'txtL35_FirstName
        '
        Me.txtL35_FirstName.Location = New System.Drawing.Point(40, 360)
        Me.txtL35_FirstName.MaxLength = 20
        Me.txtL35_FirstName.Name = "txtL35_FirstName"
        Me.txtL35_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL35_FirstName.TabIndex = 318
        '
        'txtL35_MI
        '
        Me.txtL35_MI.Location = New System.Drawing.Point(122, 360)
        Me.txtL35_MI.MaxLength = 1
        Me.txtL35_MI.Name = "txtL35_MI"
        Me.txtL35_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL35_MI.TabIndex = 319
        '
        'txtL35_LastName
        '
        Me.txtL35_LastName.Location = New System.Drawing.Point(144, 360)
        Me.txtL35_LastName.MaxLength = 20
        Me.txtL35_LastName.Name = "txtL35_LastName"
        Me.txtL35_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL35_LastName.TabIndex = 320
        '
        'txtL35_Suffix
        '
        Me.txtL35_Suffix.Location = New System.Drawing.Point(236, 360)
        Me.txtL35_Suffix.MaxLength = 3
        Me.txtL35_Suffix.Name = "txtL35_Suffix"
        Me.txtL35_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL35_Suffix.TabIndex = 321
        '
        'txtL35_TIN
        '
        Me.txtL35_TIN.Location = New System.Drawing.Point(275, 360)
        Me.txtL35_TIN.MaxLength = 11
        Me.txtL35_TIN.Name = "txtL35_TIN"
        Me.txtL35_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL35_TIN.TabIndex = 322
        '
        'txtL35_Dob
        '
        Me.txtL35_Dob.Location = New System.Drawing.Point(360, 360)
        Me.txtL35_Dob.MaxLength = 10
        Me.txtL35_Dob.Name = "txtL35_Dob"
        Me.txtL35_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL35_Dob.TabIndex = 323
        '
        'chkIs35AllMonths
        '
        Me.chkIs35AllMonths.Location = New System.Drawing.Point(452, 363)
        Me.chkIs35AllMonths.Name = "chkIs35AllMonths"
        Me.chkIs35AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35AllMonths.TabIndex = 324
        '
        'chkIs35Jan
        '
        Me.chkIs35Jan.Location = New System.Drawing.Point(492, 363)
        Me.chkIs35Jan.Name = "chkIs35Jan"
        Me.chkIs35Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35Jan.TabIndex = 325
        '
        'chkIs35Feb
        '
        Me.chkIs35Feb.Location = New System.Drawing.Point(532, 363)
        Me.chkIs35Feb.Name = "chkIs35Feb"
        Me.chkIs35Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35Feb.TabIndex = 326
        '
        'chkIs35Mar
        '
        Me.chkIs35Mar.Location = New System.Drawing.Point(572, 363)
        Me.chkIs35Mar.Name = "chkIs35Mar"
        Me.chkIs35Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35Mar.TabIndex = 327
        '
        'chkIs35April
        '
        Me.chkIs35April.Location = New System.Drawing.Point(612, 363)
        Me.chkIs35April.Name = "chkIs35April"
        Me.chkIs35April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35April.TabIndex = 328
        '
        'chkIs35May
        '
        Me.chkIs35May.Location = New System.Drawing.Point(652, 363)
        Me.chkIs35May.Name = "chkIs35May"
        Me.chkIs35May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35May.TabIndex = 329
        '
        'chkIs35June
        '
        Me.chkIs35June.Location = New System.Drawing.Point(692, 363)
        Me.chkIs35June.Name = "chkIs35June"
        Me.chkIs35June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35June.TabIndex = 330
        '
        'chkIs35July
        '
        Me.chkIs35July.Location = New System.Drawing.Point(732, 363)
        Me.chkIs35July.Name = "chkIs35July"
        Me.chkIs35July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35July.TabIndex = 331
        '
        'chkIs35Aug
        '
        Me.chkIs35Aug.Location = New System.Drawing.Point(772, 363)
        Me.chkIs35Aug.Name = "chkIs35Aug"
        Me.chkIs35Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35Aug.TabIndex = 332
        '
        'chkIs35Sep
        '
        Me.chkIs35Sep.Location = New System.Drawing.Point(812, 363)
        Me.chkIs35Sep.Name = "chkIs35Sep"
        Me.chkIs35Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35Sep.TabIndex = 333
        '
        'chkIs35Oct
        '
        Me.chkIs35Oct.Location = New System.Drawing.Point(852, 363)
        Me.chkIs35Oct.Name = "chkIs35Oct"
        Me.chkIs35Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35Oct.TabIndex = 334
        '
        'chkIs35Nov
        '
        Me.chkIs35Nov.Location = New System.Drawing.Point(892, 363)
        Me.chkIs35Nov.Name = "chkIs35Nov"
        Me.chkIs35Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35Nov.TabIndex = 335
        '
        'chkIs35Dec
        '
        Me.chkIs35Dec.Location = New System.Drawing.Point(932, 363)
        Me.chkIs35Dec.Name = "chkIs35Dec"
        Me.chkIs35Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs35Dec.TabIndex = 336
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(5, 387)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(30, 14)
        Me.Label58.TabIndex = 337
        Me.Label58.Text = "36"
        '
        'txtL36_FirstName
        '
        Me.txtL36_FirstName.Location = New System.Drawing.Point(40, 384)
        Me.txtL36_FirstName.MaxLength = 20
        Me.txtL36_FirstName.Name = "txtL36_FirstName"
        Me.txtL36_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL36_FirstName.TabIndex = 338
        '
        'txtL36_MI
        '
        Me.txtL36_MI.Location = New System.Drawing.Point(122, 384)
        Me.txtL36_MI.MaxLength = 1
        Me.txtL36_MI.Name = "txtL36_MI"
        Me.txtL36_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL36_MI.TabIndex = 339
        '
        'txtL36_LastName
        '
        Me.txtL36_LastName.Location = New System.Drawing.Point(144, 384)
        Me.txtL36_LastName.MaxLength = 20
        Me.txtL36_LastName.Name = "txtL36_LastName"
        Me.txtL36_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL36_LastName.TabIndex = 340
        '
        'txtL36_Suffix
        '
        Me.txtL36_Suffix.Location = New System.Drawing.Point(236, 384)
        Me.txtL36_Suffix.MaxLength = 3
        Me.txtL36_Suffix.Name = "txtL36_Suffix"
        Me.txtL36_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL36_Suffix.TabIndex = 341
        '
        'txtL36_TIN
        '
        Me.txtL36_TIN.Location = New System.Drawing.Point(275, 384)
        Me.txtL36_TIN.MaxLength = 11
        Me.txtL36_TIN.Name = "txtL36_TIN"
        Me.txtL36_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL36_TIN.TabIndex = 342
        '
        'txtL36_Dob
        '
        Me.txtL36_Dob.Location = New System.Drawing.Point(360, 384)
        Me.txtL36_Dob.MaxLength = 10
        Me.txtL36_Dob.Name = "txtL36_Dob"
        Me.txtL36_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL36_Dob.TabIndex = 343
        '
        'chkIs36AllMonths
        '
        Me.chkIs36AllMonths.Location = New System.Drawing.Point(452, 387)
        Me.chkIs36AllMonths.Name = "chkIs36AllMonths"
        Me.chkIs36AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36AllMonths.TabIndex = 344
        '
        'chkIs36Jan
        '
        Me.chkIs36Jan.Location = New System.Drawing.Point(492, 387)
        Me.chkIs36Jan.Name = "chkIs36Jan"
        Me.chkIs36Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36Jan.TabIndex = 345
        '
        'chkIs36Feb
        '
        Me.chkIs36Feb.Location = New System.Drawing.Point(532, 387)
        Me.chkIs36Feb.Name = "chkIs36Feb"
        Me.chkIs36Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36Feb.TabIndex = 346
        '
        'chkIs36Mar
        '
        Me.chkIs36Mar.Location = New System.Drawing.Point(572, 387)
        Me.chkIs36Mar.Name = "chkIs36Mar"
        Me.chkIs36Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36Mar.TabIndex = 347
        '
        'chkIs36April
        '
        Me.chkIs36April.Location = New System.Drawing.Point(612, 387)
        Me.chkIs36April.Name = "chkIs36April"
        Me.chkIs36April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36April.TabIndex = 348
        '
        'chkIs36May
        '
        Me.chkIs36May.Location = New System.Drawing.Point(652, 387)
        Me.chkIs36May.Name = "chkIs36May"
        Me.chkIs36May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36May.TabIndex = 349
        '
        'chkIs36June
        '
        Me.chkIs36June.Location = New System.Drawing.Point(692, 387)
        Me.chkIs36June.Name = "chkIs36June"
        Me.chkIs36June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36June.TabIndex = 350
        '
        'chkIs36July
        '
        Me.chkIs36July.Location = New System.Drawing.Point(732, 387)
        Me.chkIs36July.Name = "chkIs36July"
        Me.chkIs36July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36July.TabIndex = 351
        '
        'chkIs36Aug
        '
        Me.chkIs36Aug.Location = New System.Drawing.Point(772, 387)
        Me.chkIs36Aug.Name = "chkIs36Aug"
        Me.chkIs36Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36Aug.TabIndex = 352
        '
        'chkIs36Sep
        '
        Me.chkIs36Sep.Location = New System.Drawing.Point(812, 387)
        Me.chkIs36Sep.Name = "chkIs36Sep"
        Me.chkIs36Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36Sep.TabIndex = 353
        '
        'chkIs36Oct
        '
        Me.chkIs36Oct.Location = New System.Drawing.Point(852, 387)
        Me.chkIs36Oct.Name = "chkIs36Oct"
        Me.chkIs36Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36Oct.TabIndex = 354
        '
        'chkIs36Nov
        '
        Me.chkIs36Nov.Location = New System.Drawing.Point(892, 387)
        Me.chkIs36Nov.Name = "chkIs36Nov"
        Me.chkIs36Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36Nov.TabIndex = 355
        '
        'chkIs36Dec
        '
        Me.chkIs36Dec.Location = New System.Drawing.Point(932, 387)
        Me.chkIs36Dec.Name = "chkIs36Dec"
        Me.chkIs36Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs36Dec.TabIndex = 356
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(5, 411)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(30, 14)
        Me.Label59.TabIndex = 357
        Me.Label59.Text = "37"
        '
        'txtL37_FirstName
        '
        Me.txtL37_FirstName.Location = New System.Drawing.Point(40, 408)
        Me.txtL37_FirstName.MaxLength = 20
        Me.txtL37_FirstName.Name = "txtL37_FirstName"
        Me.txtL37_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL37_FirstName.TabIndex = 358
        '
        'txtL37_MI
        '
        Me.txtL37_MI.Location = New System.Drawing.Point(122, 408)
        Me.txtL37_MI.MaxLength = 1
        Me.txtL37_MI.Name = "txtL37_MI"
        Me.txtL37_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL37_MI.TabIndex = 359
        '
        'txtL37_LastName
        '
        Me.txtL37_LastName.Location = New System.Drawing.Point(144, 408)
        Me.txtL37_LastName.MaxLength = 20
        Me.txtL37_LastName.Name = "txtL37_LastName"
        Me.txtL37_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL37_LastName.TabIndex = 360
        '
        'txtL37_Suffix
        '
        Me.txtL37_Suffix.Location = New System.Drawing.Point(236, 408)
        Me.txtL37_Suffix.MaxLength = 3
        Me.txtL37_Suffix.Name = "txtL37_Suffix"
        Me.txtL37_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL37_Suffix.TabIndex = 361
        '
        'txtL37_TIN
        '
        Me.txtL37_TIN.Location = New System.Drawing.Point(275, 408)
        Me.txtL37_TIN.MaxLength = 11
        Me.txtL37_TIN.Name = "txtL37_TIN"
        Me.txtL37_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL37_TIN.TabIndex = 362
        '
        'txtL37_Dob
        '
        Me.txtL37_Dob.Location = New System.Drawing.Point(360, 408)
        Me.txtL37_Dob.MaxLength = 10
        Me.txtL37_Dob.Name = "txtL37_Dob"
        Me.txtL37_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL37_Dob.TabIndex = 363
        '
        'chkIs37AllMonths
        '
        Me.chkIs37AllMonths.Location = New System.Drawing.Point(452, 411)
        Me.chkIs37AllMonths.Name = "chkIs37AllMonths"
        Me.chkIs37AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37AllMonths.TabIndex = 364
        '
        'chkIs37Jan
        '
        Me.chkIs37Jan.Location = New System.Drawing.Point(492, 411)
        Me.chkIs37Jan.Name = "chkIs37Jan"
        Me.chkIs37Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37Jan.TabIndex = 365
        '
        'chkIs37Feb
        '
        Me.chkIs37Feb.Location = New System.Drawing.Point(532, 411)
        Me.chkIs37Feb.Name = "chkIs37Feb"
        Me.chkIs37Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37Feb.TabIndex = 366
        '
        'chkIs37Mar
        '
        Me.chkIs37Mar.Location = New System.Drawing.Point(572, 411)
        Me.chkIs37Mar.Name = "chkIs37Mar"
        Me.chkIs37Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37Mar.TabIndex = 367
        '
        'chkIs37April
        '
        Me.chkIs37April.Location = New System.Drawing.Point(612, 411)
        Me.chkIs37April.Name = "chkIs37April"
        Me.chkIs37April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37April.TabIndex = 368
        '
        'chkIs37May
        '
        Me.chkIs37May.Location = New System.Drawing.Point(652, 411)
        Me.chkIs37May.Name = "chkIs37May"
        Me.chkIs37May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37May.TabIndex = 369
        '
        'chkIs37June
        '
        Me.chkIs37June.Location = New System.Drawing.Point(692, 411)
        Me.chkIs37June.Name = "chkIs37June"
        Me.chkIs37June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37June.TabIndex = 370
        '
        'chkIs37July
        '
        Me.chkIs37July.Location = New System.Drawing.Point(732, 411)
        Me.chkIs37July.Name = "chkIs37July"
        Me.chkIs37July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37July.TabIndex = 371
        '
        'chkIs37Aug
        '
        Me.chkIs37Aug.Location = New System.Drawing.Point(772, 411)
        Me.chkIs37Aug.Name = "chkIs37Aug"
        Me.chkIs37Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37Aug.TabIndex = 372
        '
        'chkIs37Sep
        '
        Me.chkIs37Sep.Location = New System.Drawing.Point(812, 411)
        Me.chkIs37Sep.Name = "chkIs37Sep"
        Me.chkIs37Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37Sep.TabIndex = 373
        '
        'chkIs37Oct
        '
        Me.chkIs37Oct.Location = New System.Drawing.Point(852, 411)
        Me.chkIs37Oct.Name = "chkIs37Oct"
        Me.chkIs37Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37Oct.TabIndex = 374
        '
        'chkIs37Nov
        '
        Me.chkIs37Nov.Location = New System.Drawing.Point(892, 411)
        Me.chkIs37Nov.Name = "chkIs37Nov"
        Me.chkIs37Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37Nov.TabIndex = 375
        '
        'chkIs37Dec
        '
        Me.chkIs37Dec.Location = New System.Drawing.Point(932, 411)
        Me.chkIs37Dec.Name = "chkIs37Dec"
        Me.chkIs37Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs37Dec.TabIndex = 376
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(5, 435)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(30, 14)
        Me.Label60.TabIndex = 377
        Me.Label60.Text = "38"
        '
        'txtL38_FirstName
        '
        Me.txtL38_FirstName.Location = New System.Drawing.Point(40, 432)
        Me.txtL38_FirstName.MaxLength = 20
        Me.txtL38_FirstName.Name = "txtL38_FirstName"
        Me.txtL38_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL38_FirstName.TabIndex = 378
        '
        'txtL38_MI
        '
        Me.txtL38_MI.Location = New System.Drawing.Point(122, 432)
        Me.txtL38_MI.MaxLength = 1
        Me.txtL38_MI.Name = "txtL38_MI"
        Me.txtL38_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL38_MI.TabIndex = 379
        '
        'txtL38_LastName
        '
        Me.txtL38_LastName.Location = New System.Drawing.Point(144, 432)
        Me.txtL38_LastName.MaxLength = 20
        Me.txtL38_LastName.Name = "txtL38_LastName"
        Me.txtL38_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL38_LastName.TabIndex = 380
        '
        'txtL38_Suffix
        '
        Me.txtL38_Suffix.Location = New System.Drawing.Point(236, 432)
        Me.txtL38_Suffix.MaxLength = 3
        Me.txtL38_Suffix.Name = "txtL38_Suffix"
        Me.txtL38_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL38_Suffix.TabIndex = 381
        '
        'txtL38_TIN
        '
        Me.txtL38_TIN.Location = New System.Drawing.Point(275, 432)
        Me.txtL38_TIN.MaxLength = 11
        Me.txtL38_TIN.Name = "txtL38_TIN"
        Me.txtL38_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL38_TIN.TabIndex = 382
        '
        'txtL38_Dob
        '
        Me.txtL38_Dob.Location = New System.Drawing.Point(360, 432)
        Me.txtL38_Dob.MaxLength = 10
        Me.txtL38_Dob.Name = "txtL38_Dob"
        Me.txtL38_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL38_Dob.TabIndex = 383
        '
        'chkIs38AllMonths
        '
        Me.chkIs38AllMonths.Location = New System.Drawing.Point(452, 435)
        Me.chkIs38AllMonths.Name = "chkIs38AllMonths"
        Me.chkIs38AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38AllMonths.TabIndex = 384
        '
        'chkIs38Jan
        '
        Me.chkIs38Jan.Location = New System.Drawing.Point(492, 435)
        Me.chkIs38Jan.Name = "chkIs38Jan"
        Me.chkIs38Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38Jan.TabIndex = 385
        '
        'chkIs38Feb
        '
        Me.chkIs38Feb.Location = New System.Drawing.Point(532, 435)
        Me.chkIs38Feb.Name = "chkIs38Feb"
        Me.chkIs38Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38Feb.TabIndex = 386
        '
        'chkIs38Mar
        '
        Me.chkIs38Mar.Location = New System.Drawing.Point(572, 435)
        Me.chkIs38Mar.Name = "chkIs38Mar"
        Me.chkIs38Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38Mar.TabIndex = 387
        '
        'chkIs38April
        '
        Me.chkIs38April.Location = New System.Drawing.Point(612, 435)
        Me.chkIs38April.Name = "chkIs38April"
        Me.chkIs38April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38April.TabIndex = 388
        '
        'chkIs38May
        '
        Me.chkIs38May.Location = New System.Drawing.Point(652, 435)
        Me.chkIs38May.Name = "chkIs38May"
        Me.chkIs38May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38May.TabIndex = 389
        '
        'chkIs38June
        '
        Me.chkIs38June.Location = New System.Drawing.Point(692, 435)
        Me.chkIs38June.Name = "chkIs38June"
        Me.chkIs38June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38June.TabIndex = 390
        '
        'chkIs38July
        '
        Me.chkIs38July.Location = New System.Drawing.Point(732, 435)
        Me.chkIs38July.Name = "chkIs38July"
        Me.chkIs38July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38July.TabIndex = 391
        '
        'chkIs38Aug
        '
        Me.chkIs38Aug.Location = New System.Drawing.Point(772, 435)
        Me.chkIs38Aug.Name = "chkIs38Aug"
        Me.chkIs38Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38Aug.TabIndex = 392
        '
        'chkIs38Sep
        '
        Me.chkIs38Sep.Location = New System.Drawing.Point(812, 435)
        Me.chkIs38Sep.Name = "chkIs38Sep"
        Me.chkIs38Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38Sep.TabIndex = 393
        '
        'chkIs38Oct
        '
        Me.chkIs38Oct.Location = New System.Drawing.Point(852, 435)
        Me.chkIs38Oct.Name = "chkIs38Oct"
        Me.chkIs38Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38Oct.TabIndex = 394
        '
        'chkIs38Nov
        '
        Me.chkIs38Nov.Location = New System.Drawing.Point(892, 435)
        Me.chkIs38Nov.Name = "chkIs38Nov"
        Me.chkIs38Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38Nov.TabIndex = 395
        '
        'chkIs38Dec
        '
        Me.chkIs38Dec.Location = New System.Drawing.Point(932, 435)
        Me.chkIs38Dec.Name = "chkIs38Dec"
        Me.chkIs38Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs38Dec.TabIndex = 396
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(5, 459)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(30, 14)
        Me.Label61.TabIndex = 397
        Me.Label61.Text = "39"
        '
        'txtL39_FirstName
        '
        Me.txtL39_FirstName.Location = New System.Drawing.Point(40, 456)
        Me.txtL39_FirstName.MaxLength = 20
        Me.txtL39_FirstName.Name = "txtL39_FirstName"
        Me.txtL39_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL39_FirstName.TabIndex = 398
        '
        'txtL39_MI
        '
        Me.txtL39_MI.Location = New System.Drawing.Point(122, 456)
        Me.txtL39_MI.MaxLength = 1
        Me.txtL39_MI.Name = "txtL39_MI"
        Me.txtL39_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL39_MI.TabIndex = 399
        '
        'txtL39_LastName
        '
        Me.txtL39_LastName.Location = New System.Drawing.Point(144, 456)
        Me.txtL39_LastName.MaxLength = 20
        Me.txtL39_LastName.Name = "txtL39_LastName"
        Me.txtL39_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL39_LastName.TabIndex = 400
        '
        'txtL39_Suffix
        '
        Me.txtL39_Suffix.Location = New System.Drawing.Point(236, 456)
        Me.txtL39_Suffix.MaxLength = 3
        Me.txtL39_Suffix.Name = "txtL39_Suffix"
        Me.txtL39_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL39_Suffix.TabIndex = 401
        '
        'txtL39_TIN
        '
        Me.txtL39_TIN.Location = New System.Drawing.Point(275, 456)
        Me.txtL39_TIN.MaxLength = 11
        Me.txtL39_TIN.Name = "txtL39_TIN"
        Me.txtL39_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL39_TIN.TabIndex = 402
        '
        'txtL39_Dob
        '
        Me.txtL39_Dob.Location = New System.Drawing.Point(360, 456)
        Me.txtL39_Dob.MaxLength = 10
        Me.txtL39_Dob.Name = "txtL39_Dob"
        Me.txtL39_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL39_Dob.TabIndex = 403
        '
        'chkIs39AllMonths
        '
        Me.chkIs39AllMonths.Location = New System.Drawing.Point(452, 459)
        Me.chkIs39AllMonths.Name = "chkIs39AllMonths"
        Me.chkIs39AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39AllMonths.TabIndex = 404
        '
        'chkIs39Jan
        '
        Me.chkIs39Jan.Location = New System.Drawing.Point(492, 459)
        Me.chkIs39Jan.Name = "chkIs39Jan"
        Me.chkIs39Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39Jan.TabIndex = 405
        '
        'chkIs39Feb
        '
        Me.chkIs39Feb.Location = New System.Drawing.Point(532, 459)
        Me.chkIs39Feb.Name = "chkIs39Feb"
        Me.chkIs39Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39Feb.TabIndex = 406
        '
        'chkIs39Mar
        '
        Me.chkIs39Mar.Location = New System.Drawing.Point(572, 459)
        Me.chkIs39Mar.Name = "chkIs39Mar"
        Me.chkIs39Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39Mar.TabIndex = 407
        '
        'chkIs39April
        '
        Me.chkIs39April.Location = New System.Drawing.Point(612, 459)
        Me.chkIs39April.Name = "chkIs39April"
        Me.chkIs39April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39April.TabIndex = 408
        '
        'chkIs39May
        '
        Me.chkIs39May.Location = New System.Drawing.Point(652, 459)
        Me.chkIs39May.Name = "chkIs39May"
        Me.chkIs39May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39May.TabIndex = 409
        '
        'chkIs39June
        '
        Me.chkIs39June.Location = New System.Drawing.Point(692, 459)
        Me.chkIs39June.Name = "chkIs39June"
        Me.chkIs39June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39June.TabIndex = 410
        '
        'chkIs39July
        '
        Me.chkIs39July.Location = New System.Drawing.Point(732, 459)
        Me.chkIs39July.Name = "chkIs39July"
        Me.chkIs39July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39July.TabIndex = 411
        '
        'chkIs39Aug
        '
        Me.chkIs39Aug.Location = New System.Drawing.Point(772, 459)
        Me.chkIs39Aug.Name = "chkIs39Aug"
        Me.chkIs39Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39Aug.TabIndex = 412
        '
        'chkIs39Sep
        '
        Me.chkIs39Sep.Location = New System.Drawing.Point(812, 459)
        Me.chkIs39Sep.Name = "chkIs39Sep"
        Me.chkIs39Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39Sep.TabIndex = 413
        '
        'chkIs39Oct
        '
        Me.chkIs39Oct.Location = New System.Drawing.Point(852, 459)
        Me.chkIs39Oct.Name = "chkIs39Oct"
        Me.chkIs39Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39Oct.TabIndex = 414
        '
        'chkIs39Nov
        '
        Me.chkIs39Nov.Location = New System.Drawing.Point(892, 459)
        Me.chkIs39Nov.Name = "chkIs39Nov"
        Me.chkIs39Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39Nov.TabIndex = 415
        '
        'chkIs39Dec
        '
        Me.chkIs39Dec.Location = New System.Drawing.Point(932, 459)
        Me.chkIs39Dec.Name = "chkIs39Dec"
        Me.chkIs39Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs39Dec.TabIndex = 416
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(5, 483)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(30, 14)
        Me.Label62.TabIndex = 417
        Me.Label62.Text = "40"
        '
        'txtL40_FirstName
        '
        Me.txtL40_FirstName.Location = New System.Drawing.Point(40, 480)
        Me.txtL40_FirstName.MaxLength = 20
        Me.txtL40_FirstName.Name = "txtL40_FirstName"
        Me.txtL40_FirstName.Size = New System.Drawing.Size(80, 20)
        Me.txtL40_FirstName.TabIndex = 418
        '
        'txtL40_MI
        '
        Me.txtL40_MI.Location = New System.Drawing.Point(122, 480)
        Me.txtL40_MI.MaxLength = 1
        Me.txtL40_MI.Name = "txtL40_MI"
        Me.txtL40_MI.Size = New System.Drawing.Size(20, 20)
        Me.txtL40_MI.TabIndex = 419
        '
        'txtL40_LastName
        '
        Me.txtL40_LastName.Location = New System.Drawing.Point(144, 480)
        Me.txtL40_LastName.MaxLength = 20
        Me.txtL40_LastName.Name = "txtL40_LastName"
        Me.txtL40_LastName.Size = New System.Drawing.Size(90, 20)
        Me.txtL40_LastName.TabIndex = 420
        '
        'txtL40_Suffix
        '
        Me.txtL40_Suffix.Location = New System.Drawing.Point(236, 480)
        Me.txtL40_Suffix.MaxLength = 3
        Me.txtL40_Suffix.Name = "txtL40_Suffix"
        Me.txtL40_Suffix.Size = New System.Drawing.Size(34, 20)
        Me.txtL40_Suffix.TabIndex = 421
        '
        'txtL40_TIN
        '
        Me.txtL40_TIN.Location = New System.Drawing.Point(275, 480)
        Me.txtL40_TIN.MaxLength = 11
        Me.txtL40_TIN.Name = "txtL40_TIN"
        Me.txtL40_TIN.Size = New System.Drawing.Size(80, 20)
        Me.txtL40_TIN.TabIndex = 422
        '
        'txtL40_Dob
        '
        Me.txtL40_Dob.Location = New System.Drawing.Point(360, 480)
        Me.txtL40_Dob.MaxLength = 10
        Me.txtL40_Dob.Name = "txtL40_Dob"
        Me.txtL40_Dob.Size = New System.Drawing.Size(75, 20)
        Me.txtL40_Dob.TabIndex = 423
        '
        'chkIs40AllMonths
        '
        Me.chkIs40AllMonths.Location = New System.Drawing.Point(452, 483)
        Me.chkIs40AllMonths.Name = "chkIs40AllMonths"
        Me.chkIs40AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40AllMonths.TabIndex = 424
        '
        'chkIs40Jan
        '
        Me.chkIs40Jan.Location = New System.Drawing.Point(492, 483)
        Me.chkIs40Jan.Name = "chkIs40Jan"
        Me.chkIs40Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40Jan.TabIndex = 425
        '
        'chkIs40Feb
        '
        Me.chkIs40Feb.Location = New System.Drawing.Point(532, 483)
        Me.chkIs40Feb.Name = "chkIs40Feb"
        Me.chkIs40Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40Feb.TabIndex = 426
        '
        'chkIs40Mar
        '
        Me.chkIs40Mar.Location = New System.Drawing.Point(572, 483)
        Me.chkIs40Mar.Name = "chkIs40Mar"
        Me.chkIs40Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40Mar.TabIndex = 427
        '
        'chkIs40April
        '
        Me.chkIs40April.Location = New System.Drawing.Point(612, 483)
        Me.chkIs40April.Name = "chkIs40April"
        Me.chkIs40April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40April.TabIndex = 428
        '
        'chkIs40May
        '
        Me.chkIs40May.Location = New System.Drawing.Point(652, 483)
        Me.chkIs40May.Name = "chkIs40May"
        Me.chkIs40May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40May.TabIndex = 429
        '
        'chkIs40June
        '
        Me.chkIs40June.Location = New System.Drawing.Point(692, 483)
        Me.chkIs40June.Name = "chkIs40June"
        Me.chkIs40June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40June.TabIndex = 430
        '
        'chkIs40July
        '
        Me.chkIs40July.Location = New System.Drawing.Point(732, 483)
        Me.chkIs40July.Name = "chkIs40July"
        Me.chkIs40July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40July.TabIndex = 431
        '
        'chkIs40Aug
        '
        Me.chkIs40Aug.Location = New System.Drawing.Point(772, 483)
        Me.chkIs40Aug.Name = "chkIs40Aug"
        Me.chkIs40Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40Aug.TabIndex = 432
        '
        'chkIs40Sep
        '
        Me.chkIs40Sep.Location = New System.Drawing.Point(812, 483)
        Me.chkIs40Sep.Name = "chkIs40Sep"
        Me.chkIs40Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40Sep.TabIndex = 433
        '
        'chkIs40Oct
        '
        Me.chkIs40Oct.Location = New System.Drawing.Point(852, 483)
        Me.chkIs40Oct.Name = "chkIs40Oct"
        Me.chkIs40Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40Oct.TabIndex = 434
        '
        'chkIs40Nov
        '
        Me.chkIs40Nov.Location = New System.Drawing.Point(892, 483)
        Me.chkIs40Nov.Name = "chkIs40Nov"
        Me.chkIs40Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40Nov.TabIndex = 435
        '
        'chkIs40Dec
        '
        Me.chkIs40Dec.Location = New System.Drawing.Point(932, 483)
        Me.chkIs40Dec.Name = "chkIs40Dec"
        Me.chkIs40Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs40Dec.TabIndex = 436
        '
        'IrsForm1095Buc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblFormYear)
        Me.Controls.Add(Me.chkIsVoid)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "IrsForm1095Buc"
        Me.Size = New System.Drawing.Size(1000, 600)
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
    Friend WithEvents chkIsVoid As System.Windows.Forms.CheckBox
    Friend WithEvents chkIsCorrected As System.Windows.Forms.CheckBox
    Friend WithEvents lblInstruction As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtRecipientNameFirst As System.Windows.Forms.TextBox
    Friend WithEvents txtRecipientNameMiddleInitial As System.Windows.Forms.TextBox
    Friend WithEvents txtRecipientNameLast As System.Windows.Forms.TextBox
    Friend WithEvents txtRecipientNameSuffix As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtFederalNum As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtRecipientDob As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtRecipientAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents txtRecipientAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtRecipientAddressCity As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtRecipientAddressState As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtRecipientAddressZip As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cbbOriginCoverage As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtIrsBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtEmployerName As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtEmployerEin As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtEmployerStreet As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtEmployerCity As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtEmployerState As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtEmployerPostal As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtFilerName As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtTaxpayerNo As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtFilerPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtFilerAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtFilerAddressCity As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtFilerAddressState As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtFilerAddressZip As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtL23_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL23_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL23_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL23_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL23_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL23_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs23AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs23Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs23Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs23Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs23April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs23May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs23June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs23July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs23Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs23Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs23Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs23Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs23Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtL24_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL24_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL24_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL24_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL24_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL24_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs24AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs24Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs24Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs24Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs24April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs24May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs24June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs24July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs24Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs24Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs24Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs24Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs24Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtL25_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL25_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL25_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL25_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL25_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL25_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs25AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs25Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs25Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs25Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs25April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs25May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs25June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs25July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs25Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs25Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs25Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs25Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs25Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtL26_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL26_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL26_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL26_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL26_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL26_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs26AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs26Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs26Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs26Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs26April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs26May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs26June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs26July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs26Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs26Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs26Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs26Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs26Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtL27_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL27_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL27_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL27_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL27_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL27_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs27AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs27Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs27Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs27Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs27April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs27May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs27June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs27July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs27Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs27Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs27Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs27Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs27Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtL28_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL28_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL28_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL28_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL28_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL28_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs28AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs28Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs28Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs28Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs28April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs28May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs28June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs28July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs28Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs28Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs28Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs28Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs28Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtL29_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL29_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL29_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL29_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL29_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL29_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs29AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs29Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs29Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs29Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs29April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs29May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs29June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs29July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs29Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs29Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs29Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs29Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs29Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtL30_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL30_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL30_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL30_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL30_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL30_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs30AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs30Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs30Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs30Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs30April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs30May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs30June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs30July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs30Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs30Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs30Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs30Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs30Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtL31_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL31_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL31_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL31_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL31_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL31_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs31AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs31Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs31Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs31Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs31April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs31May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs31June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs31July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs31Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs31Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs31Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs31Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs31Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtL32_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL32_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL32_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL32_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL32_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL32_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs32AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs32Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs32Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs32Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs32April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs32May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs32June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs32July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs32Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs32Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs32Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs32Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs32Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtL33_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL33_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL33_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL33_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL33_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL33_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs33AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs33Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs33Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs33Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs33April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs33May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs33June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs33July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs33Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs33Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs33Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs33Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs33Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents txtL34_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL34_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL34_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL34_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL34_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL34_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs34AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs34Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs34Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs34Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs34April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs34May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs34June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs34July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs34Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs34Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs34Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs34Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs34Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtL35_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL35_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL35_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL35_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL35_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL35_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs35AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs35Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs35Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs35Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs35April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs35May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs35June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs35July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs35Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs35Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs35Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs35Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs35Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtL36_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL36_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL36_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL36_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL36_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL36_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs36AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs36Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs36Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs36Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs36April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs36May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs36June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs36July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs36Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs36Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs36Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs36Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs36Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtL37_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL37_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL37_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL37_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL37_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL37_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs37AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs37Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs37Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs37Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs37April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs37May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs37June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs37July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs37Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs37Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs37Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs37Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs37Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents txtL38_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL38_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL38_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL38_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL38_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL38_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs38AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs38Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs38Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs38Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs38April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs38May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs38June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs38July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs38Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs38Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs38Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs38Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs38Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtL39_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL39_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL39_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL39_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL39_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL39_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs39AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs39Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs39Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs39Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs39April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs39May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs39June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs39July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs39Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs39Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs39Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs39Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs39Dec As System.Windows.Forms.CheckBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txtL40_FirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtL40_MI As System.Windows.Forms.TextBox
    Friend WithEvents txtL40_LastName As System.Windows.Forms.TextBox
    Friend WithEvents txtL40_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents txtL40_TIN As System.Windows.Forms.TextBox
    Friend WithEvents txtL40_Dob As System.Windows.Forms.TextBox
    Friend WithEvents chkIs40AllMonths As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs40Jan As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs40Feb As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs40Mar As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs40April As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs40May As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs40June As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs40July As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs40Aug As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs40Sep As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs40Oct As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs40Nov As System.Windows.Forms.CheckBox
    Friend WithEvents chkIs40Dec As System.Windows.Forms.CheckBox
End Class
