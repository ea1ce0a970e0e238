Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' The 1094-C: the employer's (ALE member's) transmittal of its 1095-Cs. The employer's boxes and
''' the number of its 1095-Cs are shown; the contact, the designated government entity, Part II,
''' Part III's months and Part IV's other members are entered and saved with it.
''' </summary>
Partial Public Class IrsForm1094Cuc
    Inherits System.Windows.Forms.UserControl

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' Any box's TextChanged or CheckedChanged sets this, including boxes filled in code. That is
    ''' why every method that fills or clears the boxes resets it afterwards.
    ''' </summary>
    Public BChange As Boolean = False
    ''' <summary>
    ''' Holds the employer's id (CurrFilerId) and the 1094-C values between SetViewModel and Save.
    ''' </summary>
    Public Vm As New IrsForm1094CVm(_currentRecipientVm)

    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        ' Every TextBox and CheckBox at any depth is wired, tabs included, so a box added in the
        ' designer marks the form as changed with no further code.
        For Each c In AllControls(Me)
            If TypeOf c Is TextBox Then AddHandler c.TextChanged, AddressOf Box_Changed
            If TypeOf c Is CheckBox Then AddHandler CType(c, CheckBox).CheckedChanged, AddressOf Box_Changed
        Next
        ' The control stays disabled until SetViewModel shows an employer; Save returns Nothing
        ' while it is disabled.
        Enabled = False
        BChange = False
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' The walk is depth first: each control, then all of its descendants, for example a tab
        ' control, its pages, and the boxes on each page.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Private Sub Box_Changed(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>The control of that name anywhere on the tabs.</summary>
    Private Function Find(Of T As Control)(ByVal name As String) As T
        ' Searches all nested controls. If no control has the name, the array is empty and index 0
        ' throws; a match of another type fails the cast.
        Return CType(Controls.Find(name, True)(0), T)
    End Function

    Public Function Changes() As Boolean
        Return BChange
    End Function

    ''' <summary>The employer's 1094-C: its saved boxes, or the number of its 1095-Cs for a new one.</summary>
    Public Sub SetViewModel(ByRef filer As Integer)
        ' Loads the employer row and the 1094-C row that FillData reads. ResetData runs before
        ' FillData so that boxes left out of the saved row do not keep the previous employer's
        ' values.
        Vm.RetrieveTaxData(filer)
        ResetData()
        FillData()
        ' Cleared after filling, because every box that FillData set raised Box_Changed.
        BChange = False
        Enabled = True
    End Sub

    Public Sub ResetWithoutRecipient()
        Enabled = False
        ' Clears every box and check on the control, including the employer's boxes.
        ResetData()
        BChange = False
    End Sub

    ''' <summary>Nothing when no employer is shown; else the refusals, or an empty dictionary once saved.</summary>
    Public Function Save() As Dictionary(Of String, String)
        ' Nothing means no employer is loaded. Callers can tell it apart from an empty dictionary,
        ' which means the form was saved.
        If Vm.CurrFilerId = 0 OrElse Not Enabled Then Return Nothing
        ' The boxes are copied first because the validator reads the view model, not the boxes.
        CopyViewToVm()
        Dim d = New Validator1094C().Valid(Vm)
        ' Refusals return before UpdateTaxData and leave BChange set, so the edits still count as
        ' unsaved.
        If d.Count > 0 Then Return d
        d = Vm.UpdateTaxData()
        BChange = False
        Return d
    End Function

    Private Sub IrsForm1094Cuc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Utilities.View.WinForms.Style.ChangeControlColors(Me)
        lblFormYear.Text = BaseVm.SoftwareTaxYear
        BChange = False
    End Sub

    Private Sub lblInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Try
            ' The instruction file is opened by its path under the program's folder. A missing
            ' file, or no program associated with it, ends in the message.
            Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1094CInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1094-C")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>The employer (DtFiler) and its 1094-C (DtTax: FormCount, and the saved columns when there is a saved one).</summary>
    Private Sub FillData()
        ' The employer's boxes are filled only when the employer table has a row; otherwise they
        ' stay as ResetData left them.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            Dim payer = BaseIrsFormVm.DtFiler.Rows(0)
            txtFilerName.Text = (payer("EntityName1").ToString() & " " & payer("EntityName2").ToString()).Trim()
            txtTaxpayerNo.Text = DataEncryption.Decrypt(payer("TaxId").ToString())
            txtFilerAddressLine1.Text = (payer("AddressStreetLine1").ToString() & " " & payer("AddressStreetLine2").ToString()).Trim()
            txtFilerAddressCity.Text = payer("AddressCity").ToString()
            txtFilerAddressState.Text = payer("AddressStateOrProvince").ToString()
            txtFilerAddressZip.Text = payer("AddressPostalCode").ToString()
            ' The contact phone starts from the employer's phone and is not read back from the
            ' saved 1094-C row.
            txtContactPhone.Text = payer("Phone").ToString()
        End If
        txtTotalFormCount.Text = Vm.TotalFormCount.ToString()
        ' DtTax must have a row here, even for an employer with no saved 1094-C; a DBNull Id marks
        ' that case.
        Dim row = BaseIrsFormVm.DtTax.Rows(0)
        ' With no saved 1094-C, only the form count is prefilled as the ALE member's total. For
        ' example, 120 1095-Cs give 120 in both boxes.
        If IsDBNull(row("Id")) Then
            txtTotalFormForAle.Text = Vm.TotalFormCount.ToString()
            Return
        End If
        ' ToString turns a DBNull column into an empty string, so unsaved text columns show as
        ' empty boxes.
        Dim textOf = Function(column As String) row(column).ToString().Trim()
        ' A DBNull flag reads as unchecked instead of failing in CBool.
        Dim flagOf = Function(column As String) Not IsDBNull(row(column)) AndAlso CBool(row(column))
        txtContactFirstName.Text = textOf("FilerContactFirstName")
        txtContactMiddleInitial.Text = textOf("FilerContactMI")
        txtContactLastName.Text = textOf("FilerContactLastName")
        txtContactSuffix.Text = textOf("FilerContactSuffix")
        txtProviderName.Text = textOf("ProviderName")
        txtProviderEin.Text = textOf("ProviderEin")
        txtProviderStreet.Text = textOf("ProviderStreet")
        txtProviderCity.Text = textOf("ProviderCity")
        txtProviderState.Text = textOf("ProviderState")
        txtProviderPostal.Text = textOf("ProviderPostal")
        txtProviderContactFirstName.Text = textOf("ProviderContactFirstName")
        txtProviderContactMiddleInitial.Text = textOf("ProviderContactMI")
        txtProviderContactLastName.Text = textOf("ProviderContactLastName")
        txtProviderContactSuffix.Text = textOf("ProviderContactSuffix")
        txtProviderPhone.Text = textOf("ProviderPhone")
        chkIsAuthoritative.Checked = flagOf("IsAuthoritative")
        txtTotalFormForAle.Text = textOf("TotalFormForALE")
        chkIsMemberAleGroup.Checked = flagOf("IsMemberALEgroup")
        chkIsQualifyingOffer.Checked = flagOf("IsQualifyingOffer")
        chkIsSection4980h.Checked = flagOf("IsSection4980h")
        chkIs98Percent.Checked = flagOf("Is98percent")
        chkIsCorrected.Checked = flagOf("IsCorrected")
        ' Part III boxes are named by month, for example chkP3{m}EssentialOffer. The full-time box
        ' takes the Section4980hCount column, and the total box takes the ALEmemberCount column.
        For Each m In CoveredIndividualVm.Months
            Find(Of CheckBox)($"chkP3{m}EssentialOffer").Checked = flagOf($"P3{m}EssentialOffer")
            Find(Of TextBox)($"txtP3{m}FullTimeCount").Text = textOf($"P3{m}Section4980hCount")
            Find(Of TextBox)($"txtP3{m}TotalCount").Text = textOf($"P3{m}ALEmemberCount")
            Find(Of CheckBox)($"chkP3{m}AggregatedGroup").Checked = flagOf($"P3{m}AggregatedGroup")
            Find(Of CheckBox)($"chkP3{m}Section4980hRelief").Checked = flagOf($"P3{m}Section4980hRelief")
        Next
        ' Part IV runs from FirstMemberLine to LastMemberLine, and each line has a name box and an
        ' EIN box.
        For line = IrsForm1094CVm.FirstMemberLine To IrsForm1094CVm.LastMemberLine
            Find(Of TextBox)($"txtP4L{line}Name").Text = textOf($"P4L{line}Name")
            Find(Of TextBox)($"txtP4L{line}Ein").Text = textOf($"P4L{line}EIN")
        Next
    End Sub

    Private Sub CopyViewToVm()
        ' Texts are copied as typed, untrimmed, and Validator1094C judges them.
        Vm.ContactFirstName = txtContactFirstName.Text
        Vm.ContactMiddleInitial = txtContactMiddleInitial.Text
        Vm.ContactLastName = txtContactLastName.Text
        Vm.ContactSuffix = txtContactSuffix.Text
        Vm.ContactPhone = txtContactPhone.Text
        Vm.ProviderName = txtProviderName.Text
        Vm.ProviderEin = txtProviderEin.Text
        Vm.ProviderStreet = txtProviderStreet.Text
        Vm.ProviderCity = txtProviderCity.Text
        Vm.ProviderState = txtProviderState.Text
        Vm.ProviderPostal = txtProviderPostal.Text
        Vm.ProviderContactFirstName = txtProviderContactFirstName.Text
        Vm.ProviderContactMiddleInitial = txtProviderContactMiddleInitial.Text
        Vm.ProviderContactLastName = txtProviderContactLastName.Text
        Vm.ProviderContactSuffix = txtProviderContactSuffix.Text
        Vm.ProviderPhone = txtProviderPhone.Text
        Vm.IsAuthoritative = chkIsAuthoritative.Checked
        ' The ALE member's total is copied as text, even when it is not a number.
        Vm.TotalFormForAle = txtTotalFormForAle.Text
        Vm.IsMemberAleGroup = chkIsMemberAleGroup.Checked
        Vm.IsQualifyingOffer = chkIsQualifyingOffer.Checked
        Vm.IsSection4980h = chkIsSection4980h.Checked
        Vm.Is98Percent = chkIs98Percent.Checked
        Vm.IsCorrected = chkIsCorrected.Checked
        ' Uses the same name patterns and column mapping as FillData, so a box renamed in one
        ' method must be renamed in the other.
        For Each m In CoveredIndividualVm.Months
            Vm.EssentialOffer(m) = Find(Of CheckBox)($"chkP3{m}EssentialOffer").Checked
            Vm.FullTimeCount(m) = Find(Of TextBox)($"txtP3{m}FullTimeCount").Text
            Vm.TotalCount(m) = Find(Of TextBox)($"txtP3{m}TotalCount").Text
            Vm.AggregatedGroup(m) = Find(Of CheckBox)($"chkP3{m}AggregatedGroup").Checked
            Vm.Section4980hRelief(m) = Find(Of CheckBox)($"chkP3{m}Section4980hRelief").Checked
        Next
        For line = IrsForm1094CVm.FirstMemberLine To IrsForm1094CVm.LastMemberLine
            Vm.MemberName(line) = Find(Of TextBox)($"txtP4L{line}Name").Text
            Vm.MemberEin(line) = Find(Of TextBox)($"txtP4L{line}Ein").Text
        Next
    End Sub

    Private Sub ResetData()
        ' Clears every box, including the employer boxes and the form count, so FillData starts
        ' from empty.
        For Each c In AllControls(Me)
            If TypeOf c Is TextBox Then c.Text = String.Empty
            If TypeOf c Is CheckBox Then CType(c, CheckBox).Checked = False
        Next
        ' Cleared because each cleared box raised Box_Changed.
        BChange = False
    End Sub
End Class
