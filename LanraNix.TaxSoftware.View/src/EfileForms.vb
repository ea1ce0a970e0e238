Imports System.ServiceModel
Imports LanraNix.TaxSoftware.EfileService
Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' E-files finished forms, opened by LoginIn after a sign-in. With a single payer, the left list holds
''' that payer's forms of the chosen type still to e-file and the right list those e-filed; with
''' multiple payers, the lists hold the payers. E-file sends the checked ones to the e-file service and
''' marks the forms it took as e-filed, then lists the payers' e-filed forms (report "Efile"). LoginIn's
''' ExportPayerList route turns the form picker off: the window then exports payers and recipients to
''' the e-file site instead, and lists the exported ones (report "Export").
''' </summary>
Public Class EfileForms
    Private ReadOnly _currMdiHostVm As MdiHostVm
    Private ReadOnly _host As Form
    Private ReadOnly _vm As New EfileFormsVm()
    Private _loaded As Boolean

    Public Sub New(ByVal currentMdiHostVm As MdiHostVm, host As Form)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
        _host = host
    End Sub

    ''' <summary>The export route hides and disables the form picker (LoginIn, "ExportPayerList").</summary>
    Private ReadOnly Property ExportMode As Boolean
        Get
            Return Not cboForm.Enabled
        End Get
    End Property

    Private Sub EfileForms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboForm.Items.AddRange(_vm.FormTypes)
        cboSort.Items.AddRange(_vm.SortOptions)
        cboSort.SelectedIndex = 0
        _loaded = True
        If ExportMode Then LoadPayers()
    End Sub

    ''' <summary>The payers to choose from: all payers to export, or those with forms of the chosen type.</summary>
    Private Sub LoadPayers()
        If Not _loaded Then Return
        cboPayer.DisplayMember = "EntityName1"
        cboPayer.ValueMember = "Id"
        cboPayer.DataSource = If(ExportMode, _vm.PayersToExport(2), _vm.PayersWithForms(cboForm.Text, 2))
        LoadLists()
    End Sub

    ''' <summary>Fills the two lists for the payer choice, the form type and the sort.</summary>
    Private Sub LoadLists()
        If Not _loaded OrElse (Not ExportMode AndAlso cboForm.SelectedIndex < 0) Then Return
        cboPayer.Enabled = SinglePayer.Checked
        If MultiplePayer.Checked Then
            If ExportMode Then
                Bind(RecipientsToEfile, _vm.PayersToExport(0), "EntityName1", "Id")
                Bind(RecipientsEfiled, _vm.ExportedPayers(), "PName", "PId")
            Else
                Bind(RecipientsToEfile, _vm.PayersWithForms(cboForm.Text, 0), "EntityName1", "Id")
                Bind(RecipientsEfiled, _vm.PayersWithForms(cboForm.Text, 1), "EntityName1", "Id")
            End If
        ElseIf TypeOf cboPayer.SelectedValue Is Integer OrElse TypeOf cboPayer.SelectedValue Is Long Then
            Dim filerId = CInt(cboPayer.SelectedValue)
            If ExportMode Then
                Bind(RecipientsToEfile, _vm.RecipientsToExport(filerId, cboSort.Text), "TaxIdAndEntityName", "fid")
                Bind(RecipientsEfiled, _vm.ExportedRecipients(filerId), "TaxIdAndEntityName", "TIN")
            Else
                Bind(RecipientsToEfile, _vm.FormsOfPayer(cboForm.Text, filerId, 0, cboSort.Text), "TaxIdAndEntityName", "fid")
                Bind(RecipientsEfiled, _vm.FormsOfPayer(cboForm.Text, filerId, 1, cboSort.Text), "TaxIdAndEntityName", "fid")
            End If
        Else
            RecipientsToEfile.DataSource = Nothing
            RecipientsEfiled.DataSource = Nothing
        End If
    End Sub

    Private Shared Sub Bind(ByVal list As ListBox, ByVal table As DataTable, ByVal display As String, ByVal value As String)
        list.DataSource = Nothing
        list.DisplayMember = display
        list.ValueMember = value
        list.DataSource = table
    End Sub

    Private Sub cboForm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboForm.SelectedIndexChanged
        LoadPayers()
    End Sub

    Private Sub Lists_Changed(sender As Object, e As EventArgs) Handles cboPayer.SelectedIndexChanged, cboSort.SelectedIndexChanged, SinglePayer.CheckedChanged
        LoadLists()
    End Sub

    ''' <summary>
    ''' Sends the checked forms (or payers and recipients, on the export route) to the e-file
    ''' service of the signed-in account and records locally what it took.
    ''' </summary>
    Private Sub btnEfile_Click(sender As Object, e As EventArgs) Handles btnEfile.Click
        Dim chosen = RecipientsToEfile.CheckedItems.Cast(Of DataRowView)().Select(Function(r) CInt(r(RecipientsToEfile.ValueMember))).ToList()
        If chosen.Count = 0 Then
            MsgBox("Please select at least one item in the list.", MsgBoxStyle.Information, Text)
            Return
        End If
        Dim forOne = If(SinglePayer.Checked, chosen, New List(Of Integer))
        Dim forPayers = If(SinglePayer.Checked, New List(Of Integer), chosen)
        Dim account = _vm.SignedInAccount()
        Try
            Dim efileSvc As New EfileServiceClient(account("PartnerWebsite").ToString() & _currMdiHostVm.Webservice)
            Dim response As UploadResponse
            If ExportMode Then
                Dim rows = _vm.RecipientsToSend(forOne, forPayers)
                response = efileSvc.UploadPayersAndRecipients(account("UserId").ToString(), account("InstallGuid").ToString(), rows)
                _vm.MarkExported(rows, response.AcceptedIds, MultiplePayer.Checked)
            Else
                response = efileSvc.UploadForms(account("UserId").ToString(), account("InstallGuid").ToString(), _vm.FormsToSend(cboForm.Text, forOne, forPayers))
                _vm.MarkEfiled(cboForm.Text, response.AcceptedIds)
            End If
            MsgBox(response.Message, MsgBoxStyle.Information, Text)
            LoadLists()
            If response.AcceptedIds.Count > 0 Then ShowList(If(SinglePayer.Checked, {CInt(cboPayer.SelectedValue)}.ToList(), chosen))
        Catch ex As TimeoutException
            MsgBox("Your forms are in import queue. Visit " & account("PartnerWebsite").ToString() & " to check their status.", MsgBoxStyle.OkOnly, "Time Out")
        Catch ex As EndpointNotFoundException
            MsgBox("Cannot connect to the service.", MsgBoxStyle.OkOnly, "Connection Error")
        Catch ex As CommunicationException
            MsgBox("Cannot connect to E-file site. Please check your network connection.", MsgBoxStyle.OkOnly, "Connection Error")
        End Try
    End Sub

    ''' <summary>The list of what the payers have e-filed (report "Efile") or exported (report "Export").</summary>
    Private Sub ShowList(ByVal filerIds As List(Of Integer))
        ReportContainerVm.Dt = If(ExportMode, _vm.ExportedList(filerIds), _vm.EfiledList(cboForm.Text, filerIds))
        ReportContainerVm.Dt2 = Nothing
        Dim viewer As New ReportContainer With {.Report = If(ExportMode, "Export", "Efile"), .MdiParent = MdiParent}
        viewer.Show()
    End Sub
End Class
