Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' The W-3C: the employer's totals of its W-2Cs of the filing method chosen on the data-entry
''' window, each box previously reported and correct. The contact boxes are the employer's and
''' are saved on it.
''' </summary>
Partial Public Class IrsFormW3CUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shows an employer's W-3C totals and lets only its contact details be edited and saved.
    ''' SetViewModel has Vm load the totals for a filer and filing method, clears the panel's text
    ''' boxes, then fills them from BaseIrsFormVm.DtFiler, Vm and BaseIrsFormVm.DtTax. Save copies
    ''' the trimmed contact boxes into Vm, validates them and writes them. BChange marks unsaved
    ''' contact edits and is cleared after each load, reset and save.
    ''' </summary>
    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    Public BChange As Boolean = False
    ''' <summary>
    ''' Field initializers run before the constructor body, so _currentRecipientVm is still Nothing
    ''' when this view model is built.
    ''' </summary>
    Public Vm As New IrsFormW3CVm(_currentRecipientVm)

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
        ' Only these four boxes mark the form changed. The other boxes are filled by code for
        ' display.
        For Each box In {txtContactPerson, txtPhoneNum, txtFaxNum, txtEmail}
            AddHandler box.TextChanged, AddressOf Box_Changed
        Next
        Enabled = False
        BChange = False
    End Sub

    Private Sub Box_Changed(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>The control of that name on the form.</summary>
    Private Function Find(Of T As Control)(ByVal name As String) As T
        ' The search includes nested controls. If no control has that name, indexing (0) throws,
        ' and a control of another type makes CType throw.
        Return CType(Controls.Find(name, True)(0), T)
    End Function

    Public Function Changes() As Boolean
        Return BChange
    End Function

    ''' <summary>The employer's totals of its W-2Cs for the filing method (0 e-file, 1 paper, 2 all).</summary>
    Public Sub SetViewModel(ByRef filer As Integer, ByRef filingMethod As Integer)
        Vm.RetrieveTotals(filer, filingMethod)
        ResetData()
        FillData()
        ' FillData sets the contact boxes, which raises Box_Changed, so the flag is cleared only
        ' after filling.
        BChange = False
        Enabled = True
    End Sub

    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetData()
        BChange = False
    End Sub

    ''' <summary>Nothing when no employer is shown; else the refusals, or an empty dictionary once saved.</summary>
    Public Function Save() As Dictionary(Of String, String)
        ' Nothing means no employer is loaded, which differs from an empty dictionary, which means
        ' saved.
        If Vm.CurrFilerId = 0 OrElse Not Enabled Then Return Nothing
        Vm.ContactPerson = txtContactPerson.Text.Trim()
        Vm.PhoneNum = txtPhoneNum.Text.Trim()
        Vm.FaxNum = txtFaxNum.Text.Trim()
        Vm.Email = txtEmail.Text.Trim()
        Dim d = New ValidatorW3C().Valid(Vm)
        ' When there are refusals, nothing is written and BChange stays True.
        If d.Count > 0 Then Return d
        d = Vm.UpdateTaxData()
        BChange = False
        Return d
    End Function

    Private Sub IrsFormW3CUc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Utilities.View.WinForms.Style.ChangeControlColors(Me)
        lblFormYear.Text = BaseVm.SoftwareTaxYear
        BChange = False
    End Sub

    Private Sub lblInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Try
            Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.Fw2Instruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "W-3C")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>The employer (DtFiler) and the totals (DtTax).</summary>
    Private Sub FillData()
        ' With no filer row, the employer boxes stay blank from ResetData.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            Dim payer = BaseIrsFormVm.DtFiler.Rows(0)
            txtFilerName.Text = (payer("EntityName1").ToString() & " " & payer("EntityName2").ToString()).Trim()
            txtFilerAddressLine1.Text = (payer("AddressStreetLine1").ToString() & " " & payer("AddressStreetLine2").ToString()).Trim()
            txtFilerAddressCityStateZip.Text = payer("AddressCity").ToString() & ", " & payer("AddressStateOrProvince").ToString() & " " & payer("AddressPostalCode").ToString()
            txtTaxpayerNo.Text = DataEncryption.Decrypt(payer("TaxId").ToString())
            txtKindOfPayer.Text = payer("CompKindOfPayer").ToString()
            txtKindOfEmployer.Text = payer("CompKindOfEmployer").ToString()
        End If
        txtContactPerson.Text = Vm.ContactPerson
        txtPhoneNum.Text = Vm.PhoneNum
        txtFaxNum.Text = Vm.FaxNum
        txtEmail.Text = Vm.Email
        ' Unlike DtFiler, DtTax is read without a row check, so it must hold a totals row.
        Dim totals = BaseIrsFormVm.DtTax.Rows(0)
        txtW2cNum.Text = Vm.W2cNum.ToString()
        txtYearCorrected.Text = totals("YearCorrected").ToString()
        ' For each box name B, columns SumBReported and SumBCorrect fill txtBReported and
        ' txtBCorrect.
        For Each box In IrsFormW3CVm.Boxes
            For Each kind In {"Reported", "Correct"}
                Find(Of TextBox)($"txt{box}{kind}").Text = ValidationList.FormatNumber(totals($"Sum{box}{kind}"), True)
            Next
        Next
    End Sub

    Private Sub ResetData()
        For Each c As Control In Panel1.Controls
            ' Only direct children of Panel1 are cleared. Text boxes inside nested containers keep
            ' their text.
            If TypeOf c Is TextBox Then c.Text = String.Empty
        Next
        BChange = False
    End Sub
End Class
