Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation
Imports LanraNix.Utilities.View.WinForms

''' <summary>
''' Form W-2C: one W-2C corrects the boxes of a recipient's saved W-2 of one year (box c). A new
''' W-2C shows the W-2 of that year in the "Previously reported" boxes; the user enters the
''' "Correct information". The boxes are named after their view-model properties, which are the
''' columns of IrsFormDataW2c (the W-2's names with Reported or Correct after them).
''' </summary>
Partial Public Class IrsFormW2CUc
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    ''' <summary>The payer of the form shown; CopyViewToVm gives it to the view model.</summary>
    Private _payerId As Integer

    Public BChange As Boolean = False
    Public Vm As New IrsFormW2CVm(_currentRecipientVm)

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
        BChange = False
    End Sub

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

    ''' <summary>The text boxes of the boxes being corrected and their view-model properties; amounts are flagged.</summary>
    Private Function TaxBoxes() As List(Of Tuple(Of TextBox, String, Boolean))
        ' Builds the list again on each call, with all Reported entries first and then all Correct
        ' ones. Each suffix adds 10 named amounts, 8 code/amount boxes, 6 other lines and 14
        ' state/local boxes, so the list holds 76 entries. Every name built here must exist as a
        ' text box, or Box fails.
        Dim boxes As New List(Of Tuple(Of TextBox, String, Boolean))
        For Each s In {"Reported", "Correct"}
            For Each pair In {"Wages AmtWages", "FederalTax AmtFedIncomeTWH", "SSwages AmtSSWages", "SStax AmtSSTWH",
                              "MedicareWages AmtMedicareWagesTips", "MedicareTax AmtMedicareTWH", "SStips AmtSSTips",
                              "AllocatedTips AmtAllocatedTips", "DependentCare AmtDependentCareBenefits", "NonqualifiedPlans AmtNonqualifiedPlans"}
                ' For "Wages AmtWages" with s = "Reported", the first word gives text box
                ' txtWagesReported and the second gives property AmtWagesReported, flagged as an
                ' amount.
                boxes.Add(Tuple.Create(Box("txt" & pair.Split(" "c)(0) & s), pair.Split(" "c)(1) & s, True))
            Next
            For Each x In {"A", "B", "C", "D"}
                ' The text box and property names put the suffix in different places. For x = "A"
                ' and s = "Correct", this pairs txtCorrectCodeA with CodeACorrect.
                boxes.Add(Tuple.Create(Box("txt" & s & "Code" & x), "Code" & x & s, False))
                boxes.Add(Tuple.Create(Box("txt" & s & "Amt" & x), "Amt" & x & s, True))
            Next
            For i = 1 To 3
                boxes.Add(Tuple.Create(Box("txtOtherLine" & i & s), "OtherLine" & i & s, False))
                boxes.Add(Tuple.Create(Box("txtOtherAmt" & i & s), "OtherAmtLine" & i & s, True))
            Next
            For n = 1 To 2
                boxes.Add(Tuple.Create(Box("txtStateCode" & n & s), "StateCode" & n & s, False))
                boxes.Add(Tuple.Create(Box("txtStateId" & n & s), "StateId" & n & s, False))
                For Each a In {"AmtStateWages", "AmtStateTax", "AmtLocalWages", "AmtLocalTax"}
                    boxes.Add(Tuple.Create(Box("txt" & a & n & s), a & n & s, True))
                Next
                boxes.Add(Tuple.Create(Box("txtLocalityName" & n & s), "LocalityName" & n & s, False))
            Next
        Next
        Return boxes
    End Function

    ''' <summary>Box 13's check boxes and their view-model properties.</summary>
    Private Function CheckBoxes() As List(Of Tuple(Of CheckBox, String))
        ' The outer query runs over the suffix, so the six entries come in order: the three
        ' Reported boxes, then the three Correct ones, such as chkIsRetirementPlanCorrect paired
        ' with IsRetirementPlanCorrect.
        Return (From s In {"Reported", "Correct"} From b In {"IsStatutoryEmployee", "IsRetirementPlan", "IsThirdPartySickPay"}
                Select Tuple.Create(CType(Controls.Find("chk" & b & s, True)(0), CheckBox), b & s)).ToList()
    End Function

    Private Function Box(ByVal name As String) As TextBox
        ' Searching all children finds boxes nested inside panels, and only the first match is
        ' used. A name with no match leaves an empty array, so indexing it throws
        ' IndexOutOfRangeException.
        Return CType(Controls.Find(name, True)(0), TextBox)
    End Function

    ''' <summary>The W-2's column of a W-2C box (its property without Reported/Correct): the W-2 names the state and local taxes Income.</summary>
    Private Shared Function W2Column(ByVal prop As String) As String
        ' This cuts exactly eight characters, the length of "Reported", so it only suits Reported
        ' names. FillReported passes only those. For example, "AmtStateTax1Reported" becomes
        ' "AmtStateTax1" and then "AmtStateIncome1".
        Dim name = prop.Substring(0, prop.Length - "Reported".Length)
        Return name.Replace("AmtStateTax", "AmtStateIncome").Replace("AmtLocalTax", "AmtLocalIncome")
    End Function

    Private Sub IrsFormW2CUc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        ' Handlers are attached only after this point, so values set before Load never mark the
        ' form changed.
        BChange = False
        SetEventHandlers()
    End Sub

    ''' <summary>Every box marks the form changed; amounts are formatted when left.</summary>
    Private Sub SetEventHandlers()
        For Each b In TaxBoxes()
            AddHandler b.Item1.TextChanged, AddressOf Box_Changed
            If b.Item3 Then AddHandler b.Item1.Leave, AddressOf AmtBox_Leave
        Next
        For Each c In CheckBoxes()
            AddHandler c.Item1.CheckedChanged, AddressOf Box_Changed
        Next
        ' These four inputs are not in TaxBoxes, so they are wired one by one.
        AddHandler chkIsCorrectedSsnName.CheckedChanged, AddressOf Box_Changed
        AddHandler txtPreviousSSN.TextChanged, AddressOf Box_Changed
        AddHandler txtPreviousName.TextChanged, AddressOf Box_Changed
        AddHandler txtYearCorrected.TextChanged, AddressOf Box_Changed
    End Sub

    Private Sub Box_Changed(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim tb = CType(sender, TextBox)
        tb.Text = ValidationList.FormatNumber(tb.Text, True)
    End Sub

    ''' <summary>A new W-2C follows its year: the boxes previously reported are those of the recipient's W-2 of that year.</summary>
    Private Sub txtYearCorrected_Leave(sender As Object, e As EventArgs) Handles txtYearCorrected.Leave
        ' This runs only for an unsaved form, since ResetTaxData empties TransId and FillTaxData
        ' sets it, and only when a recipient is known. A saved W-2C keeps its stored Reported
        ' boxes when the year changes.
        If String.IsNullOrEmpty(Vm.TransId) AndAlso Vm.RecipientId > 0 Then FillReported()
    End Sub

    Private Sub lblInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Try
            ' The file is opened by path under the application folder, so the program the shell
            ' associates with its type shows it. Any failure is reported in a message box instead
            ' of being thrown.
            Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.Fw2Instruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "W-2C")
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Public Function Changes() As Boolean
        Return BChange
    End Function

    ''' <summary>
    ''' A new W-2C for the recipient: the payer and recipient boxes, box c the program's tax year
    ''' and the boxes previously reported from the recipient's W-2 of that year.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        ' Order matters here. ResetTaxData empties TransId so the form counts as new, and FillData
        ' sets Vm.RecipientId, which FillReported needs. The year must be written before
        ' FillReported reads it.
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        txtYearCorrected.Text = CStr(BaseVm.SoftwareTaxYear)
        FillReported()
        _payerId = filer
        ' This is cleared last because every assignment above fires the change handlers.
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>The payer only: a blank W-2C waiting for its recipient.</summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        ' An empty DtTax makes FillData skip the recipient block, so the recipient boxes stay
        ' blank.
        BaseIrsFormVm.DtTax = New DataTable()
        ResetPayerAndRecipientData()
        ResetTaxData()
        FillData()
        ' Setting this after FillData keeps RecipientId at zero, so leaving the year box does not
        ' fill the Reported boxes until a recipient is chosen.
        Vm.RecipientId = 0
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>A saved W-2C (recipient and transaction).</summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        ' The Reported boxes of a saved W-2C come from its own row through FillTaxData, not from
        ' the W-2, so FillReported is not called here.
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    Public Function Save() As Dictionary(Of String, String)
        ' An empty last name together with an empty city line is taken to mean that no recipient
        ' is loaded. The caller then receives Nothing rather than a dictionary.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "W-2C")
            Return Nothing
        End If
        CopyViewToVm()
        Dim result = New ValidatorW2C().Valid(Vm)
        ' When validation reports errors, they are returned without saving, and BChange stays
        ' True.
        If result.Count > 0 Then Return result
        result = Vm.UpdateTaxData()
        BChange = False
        Return result
    End Function

    Public Sub Delete()
        Vm.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Enabled = False
        BChange = False
    End Sub

    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

    Private Sub CopyViewToVm()
        ' _payerId is set by every Set method, so Save depends on one of them having run first.
        Vm.CurrFilerId = _payerId
        Vm.YearCorrected = txtYearCorrected.Text.Trim()
        Vm.IsCorrectedSsnName = chkIsCorrectedSsnName.Checked
        Vm.PreviousSsn = txtPreviousSSN.Text.Trim()
        Vm.PreviousName = txtPreviousName.Text.Trim()
        For Each b In TaxBoxes()
            ' CallByName sets the property named in the tuple by late binding, so a name with no
            ' matching property fails at run time. Amounts pass through CheckAmtField, and other
            ' text is only trimmed.
            CallByName(Vm, b.Item2, CallType.Let, If(b.Item3, ValidationList.CheckAmtField(b.Item1.Text), b.Item1.Text.Trim()))
        Next
        For Each c In CheckBoxes()
            CallByName(Vm, c.Item2, CallType.Let, c.Item1.Checked)
        Next
    End Sub

    ''' <summary>The payer's (DtFiler) and the recipient's (DtTax) boxes; the recipient becomes the form's.</summary>
    Private Sub FillData()
        ' Only the first row of each table is used.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            Dim f = BaseIrsFormVm.DtFiler.Rows(0)
            txtFederalNum.Text = DataEncryption.Decrypt(f("TaxId").ToString())
            ' Trimming drops the joining space when EntityName2 is empty.
            txtFilerName.Text = (f("EntityName1").ToString() & " " & f("EntityName2").ToString()).Trim()
            txtFilerAddressLine1.Text = f("AddressStreetLine1").ToString()
            txtFilerAddressLine2.Text = f("AddressStreetLine2").ToString()
            txtFilerAddressCityStateZip.Text = CityStateZip(f)
        End If
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            Dim r = BaseIrsFormVm.DtTax.Rows(0)
            txtRecipientSSN.Text = DataEncryption.Decrypt(r("TaxId").ToString())
            txtRecipientNameFirst.Text = r("PersNameFirst").ToString()
            txtRecipientNameMiddleInitial.Text = r("PersNameMiddle").ToString()
            txtRecipientNameLast.Text = r("PersNameLast").ToString()
            txtRecipientNameSuffix.Text = r("PersNameSuffix").ToString()
            txtRecipientAddressLine1.Text = r("AddressStreetLine1").ToString()
            txtRecipientAddressLine2.Text = r("AddressStreetLine2").ToString()
            txtRecipientAddressCityStateZip.Text = CityStateZip(r)
            ' Save and FillReported both depend on this id, which is the only place the recipient
            ' is set for SetNewViewModel.
            Vm.RecipientId = CInt(r("RecipientId"))
        End If
    End Sub

    ''' <summary>"City, ST 12345"; outside the US the country's name follows.</summary>
    Private Function CityStateZip(ByVal row As DataRow) As String
        Dim text = row("AddressCity").ToString() & ", " & row("AddressStateOrProvince").ToString() & " " & row("AddressPostalCode").ToString()
        ' The country code is trimmed and upper-cased, so "us " also counts as the US. For a code
        ' such as "CA", the text becomes "City, ST code, " followed by whatever GetCountry
        ' returns.
        If UCase(row("AddressCountryCode").ToString().Trim()) <> "US" Then text &= ", " & Vm.GetCountry(row("AddressCountryCode").ToString())
        ' The replacement removes the " ," left by an empty postal code. For example, "Austin, TX
        ' , X" becomes "Austin, TX X".
        Return Replace(text, " ,", "")
    End Function

    ''' <summary>The boxes previously reported: those of the recipient's saved W-2 of box c's year (blank without one).</summary>
    Private Sub FillReported()
        ' The year is passed exactly as typed in box c. When no W-2 matches, the table has no
        ' rows, so every Reported box is blanked and every Reported check box is cleared.
        Dim w2 = Vm.RetrieveReportedW2(Vm.RecipientId, txtYearCorrected.Text)
        For Each b In TaxBoxes().Where(Function(x) x.Item2.EndsWith("Reported"))
            ' Each Reported box reads its W-2 column by mapped name. For example,
            ' AmtStateTax1Reported is filled from the W-2's AmtStateIncome1.
            b.Item1.Text = If(w2.Rows.Count = 0, "", Shown(w2.Rows(0)(W2Column(b.Item2)), b.Item3))
        Next
        For Each c In CheckBoxes().Where(Function(x) x.Item2.EndsWith("Reported"))
            ' A DBNull in the W-2 leaves the box unchecked instead of reaching CBool.
            c.Item1.Checked = w2.Rows.Count > 0 AndAlso Not IsDBNull(w2.Rows(0)(W2Column(c.Item2))) AndAlso CBool(w2.Rows(0)(W2Column(c.Item2)))
        Next
    End Sub

    Private Shared Function Shown(ByVal value As Object, ByVal isAmount As Boolean) As String
        If IsDBNull(value) Then Return ""
        ' Amounts are redisplayed in the same format that AmtBox_Leave applies.
        Return If(isAmount, ValidationList.FormatNumber(value, True), value.ToString().Trim())
    End Function

    ''' <summary>The saved W-2C's boxes (DtTax).</summary>
    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count = 0 Then Return
        Dim r = BaseIrsFormVm.DtTax.Rows(0)
        ' The saved row's ClientId becomes TransId. This marks the form as saved and stops
        ' txtYearCorrected_Leave from overwriting its Reported boxes.
        Vm.TransId = r("ClientId").ToString()
        txtYearCorrected.Text = r("YearCorrected").ToString()
        chkIsCorrectedSsnName.Checked = Not IsDBNull(r("IsCorrectedSsnName")) AndAlso CBool(r("IsCorrectedSsnName"))
        ' The previous SSN is stored encrypted and is decrypted only when present.
        txtPreviousSSN.Text = If(IsDBNull(r("PreviousSSN")), "", DataEncryption.Decrypt(r("PreviousSSN").ToString()))
        txtPreviousName.Text = r("PreviousName").ToString()
        For Each b In TaxBoxes()
            ' The saved W-2C's columns carry the property names themselves, so no W2Column mapping
            ' is needed here.
            b.Item1.Text = Shown(r(b.Item2), b.Item3)
        Next
        For Each c In CheckBoxes()
            c.Item1.Checked = Not IsDBNull(r(c.Item2)) AndAlso CBool(r(c.Item2))
        Next
    End Sub

    Private Sub ResetTaxData()
        txtYearCorrected.Text = String.Empty
        chkIsCorrectedSsnName.Checked = False
        txtPreviousSSN.Text = String.Empty
        txtPreviousName.Text = String.Empty
        For Each b In TaxBoxes()
            b.Item1.Text = String.Empty
        Next
        For Each c In CheckBoxes()
            c.Item1.Checked = False
        Next
        ' An empty TransId is what makes the form count as new for txtYearCorrected_Leave.
        Vm.TransId = String.Empty
    End Sub

    Private Sub ResetPayerAndRecipientData()
        ' Only the text boxes are cleared. Vm.RecipientId keeps its value, so callers that need it
        ' cleared set it themselves.
        For Each tb In {txtFederalNum, txtFilerName, txtFilerAddressLine1, txtFilerAddressLine2, txtFilerAddressCityStateZip,
                        txtRecipientSSN, txtRecipientNameFirst, txtRecipientNameMiddleInitial, txtRecipientNameLast, txtRecipientNameSuffix,
                        txtRecipientAddressLine1, txtRecipientAddressLine2, txtRecipientAddressCityStateZip}
            tb.Text = String.Empty
        Next
    End Sub
End Class
