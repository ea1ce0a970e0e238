Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' The 1094-B: the payer's transmittal of its 1095-Bs of the filing method chosen on the
''' data-entry window. The person to contact and the telephone are entered; the rest is the
''' payer's and the number of its 1095-Bs.
''' </summary>
Partial Public Class IrsForm1094Bvb
    Inherits System.Windows.Forms.UserControl

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    Public BChange As Boolean = False
    ''' <summary>The form type the transmittal sums up: the 1095-B's table.</summary>
    Public GetFormType As String = "IrsFormData1095B"
    Public Vm As New IrsForm1094BVm(_currentRecipientVm)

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
        AddHandler txtContactName.TextChanged, AddressOf Box_Changed
        AddHandler txtContactPhone.TextChanged, AddressOf Box_Changed
        AddHandler chkIsCorrected.CheckedChanged, AddressOf Box_Changed
        Enabled = False
        BChange = False
    End Sub

    Private Sub Box_Changed(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Public Function Changes() As Boolean
        Return BChange
    End Function

    ''' <summary>
    ''' Shows the payer's 1094-B of the form type (its 1095-Bs) for the filing method (0 e-file,
    ''' 1 paper, 2 all). Returns "1" when the payer has no such 1095-B, the control then being
    ''' emptied; else "0".
    ''' </summary>
    Public Function SetTaxForm(ByVal formType As String, ByVal filerId As Integer, ByVal filingMethod As Integer) As String
        GetFormType = formType
        Dim count = Vm.RetrieveTotals(filerId, filingMethod)
        ResetData()
        If count = 0 Then
            Enabled = False
            Return "1"
        End If
        FillData()
        BChange = False
        Enabled = True
        Return "0"
    End Function

    ''' <summary>Nothing when no payer is shown; else the refusals, or an empty dictionary once saved.</summary>
    Public Function Save() As Dictionary(Of String, String)
        If Vm.CurrFilerId = 0 OrElse Not Enabled Then Return Nothing
        Vm.ContactName = txtContactName.Text.Trim()
        Vm.ContactPhone = txtContactPhone.Text.Trim()
        Vm.IsCorrected = chkIsCorrected.Checked
        Dim d = New Validator1094B().Valid(Vm)
        If d.Count > 0 Then Return d
        d = Vm.UpdateTaxData()
        BChange = False
        Return d
    End Function

    Private Sub IrsForm1094Bvb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Utilities.View.WinForms.Style.ChangeControlColors(Me)
        lblFormYear.Text = BaseVm.SoftwareTaxYear
        BChange = False
    End Sub

    Private Sub lblInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Try
            Process.Start(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1094BInstruction)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1094-B")
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub FillData()
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            Dim payer = BaseIrsFormVm.DtFiler.Rows(0)
            txtFilerName.Text = (payer("EntityName1").ToString() & " " & payer("EntityName2").ToString()).Trim()
            txtTaxpayerNo.Text = DataEncryption.Decrypt(payer("TaxId").ToString())
            txtFilerAddressLine1.Text = (payer("AddressStreetLine1").ToString() & " " & payer("AddressStreetLine2").ToString()).Trim()
            txtFilerAddressCity.Text = payer("AddressCity").ToString()
            txtFilerAddressState.Text = payer("AddressStateOrProvince").ToString()
            txtFilerAddressZip.Text = payer("AddressPostalCode").ToString()
        End If
        txtContactName.Text = Vm.ContactName
        txtContactPhone.Text = Vm.ContactPhone
        chkIsCorrected.Checked = Vm.IsCorrected
        txtTotalFormCount.Text = Vm.TotalFormCount.ToString()
    End Sub

    Private Sub ResetData()
        For Each box In {txtFilerName, txtTaxpayerNo, txtFilerAddressLine1, txtFilerAddressCity, txtFilerAddressState, txtFilerAddressZip,
                         txtContactName, txtContactPhone, txtTotalFormCount}
            box.Text = String.Empty
        Next
        chkIsCorrected.Checked = False
        BChange = False
    End Sub
End Class
