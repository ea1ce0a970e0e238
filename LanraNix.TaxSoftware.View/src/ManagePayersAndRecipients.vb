Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Lists the payers and the recipients of the chosen payer, and adds, edits and deletes both
''' through the Filer dialog. Opened by the main window's Data menu as one of its MDI children.
''' </summary>
Public Class ManagePayersAndRecipients
    Private ReadOnly _host As MdiHostVm

    ''' <summary>For the My.Forms default instance.</summary>
    Public Sub New()
        ' The parameterless constructor builds a new MdiHostVm, so this screen then works apart
        ' from the view model that the main window passes to the other constructor.
        Me.New(New MdiHostVm())
    End Sub

    Public Sub New(ByVal host As MdiHostVm)
        InitializeComponent()
        _host = host
        ' The main window (the MDI container) holds this screen when it is open.
        MdiParent = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.IsMdiContainer)
        ' The names given must match property names on FilerVm and RecipientVm; WinForms falls
        ' back to ToString for a name it can't find.
        lstPayers.DisplayMember = "FullPayerName"
        lstRecipients.DisplayMember = "FullRecipientName"
        ' Id 0 is passed so the first payer is selected (see ListPayers); on an empty database
        ' both lists stay empty.
        ListPayers(0)
    End Sub

    Private ReadOnly Property SelectedPayer As FilerVm
        Get
            ' TryCast yields Nothing when no row is selected, and every handler checks for that
            ' before acting.
            Return TryCast(lstPayers.SelectedItem, FilerVm)
        End Get
    End Property

    Private ReadOnly Property SelectedRecipient As RecipientVm
        Get
            Return TryCast(lstRecipients.SelectedItem, RecipientVm)
        End Get
    End Property

    ''' <summary>Reads the payers again and selects the payer filerId (else the first).</summary>
    Private Sub ListPayers(ByVal filerId As Integer)
        _host.GetFilers()
        Dim payers = _host.Filers.ToList()
        lstPayers.DataSource = payers
        ' FindIndex gives -1 when the Id is missing. With Ids [4,7,9], filerId 7 gives Max(1,0)=1;
        ' filerId 12 gives Max(-1,0)=0, the first payer; an empty list gives Max(-1,-1)=-1, no
        ' selection.
        lstPayers.SelectedIndex = Math.Max(payers.FindIndex(Function(f) f.Id = filerId), If(payers.Count > 0, 0, -1))
        ' Setting SelectedIndex to the index it already has raises no event, so this call keeps
        ' the recipients in step with the reloaded payer.
        ListRecipients(0)
    End Sub

    ''' <summary>Reads the selected payer's recipients again and selects recipientId (else the first).</summary>
    Private Sub ListRecipients(ByVal recipientId As Integer)
        ' With no payer the list is bound to an empty list, so the recipients of a deleted or
        ' previous payer don't linger.
        Dim recipients = If(SelectedPayer Is Nothing, New List(Of RecipientVm), SelectedPayer.GetRecipients())
        lstRecipients.DataSource = recipients
        ' Same selection rule as for payers: the asked Id, else the first row, else -1 when the
        ' list is empty.
        lstRecipients.SelectedIndex = Math.Max(recipients.FindIndex(Function(r) r.Id = recipientId), If(recipients.Count > 0, 0, -1))
    End Sub

    Private Sub lstPayers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstPayers.SelectedIndexChanged
        ' A new payer always starts with its first recipient selected.
        ListRecipients(0)
    End Sub

    Private Function EditPayer(ByVal payer As FilerVm) As Boolean
        ' The caller reloads only on True, which comes only from an OK result, so a cancelled
        ' dialog leaves the lists as they were.
        Using dialog As New Filer(_host, payer, Nothing, Filer.EntityTypeEnum.FFiler)
            Return dialog.ShowDialog(Me) = DialogResult.OK
        End Using
    End Function

    Private Function EditRecipient(ByVal recipient As RecipientVm) As Boolean
        ' The recipient's own ParentFilerVm is handed to the dialog as the payer.
        Using dialog As New Filer(_host, recipient.ParentFilerVm, recipient, Filer.EntityTypeEnum.F1099Recipient)
            Return dialog.ShowDialog(Me) = DialogResult.OK
        End Using
    End Function

    Private Sub btnAddPayer_Click(sender As Object, e As EventArgs) Handles btnAddPayer.Click
        ' Id 0 marks a new payer. After OK, payer.Id is read back to select it, and an Id still 0
        ' falls back to the first payer.
        Dim payer = New FilerVm(_host, 0, String.Empty)
        If EditPayer(payer) Then ListPayers(payer.Id)
    End Sub

    Private Sub btnEditPayer_Click(sender As Object, e As EventArgs) Handles btnEditPayer.Click, lstPayers.DoubleClick
        If SelectedPayer Is Nothing Then Return
        ' A new FilerVm for the selected Id, not the bound list item, goes to the dialog.
        Dim payer = New FilerVm(_host, SelectedPayer.Id, String.Empty)
        If EditPayer(payer) Then ListPayers(payer.Id)
    End Sub

    Private Sub btnDeletePayer_Click(sender As Object, e As EventArgs) Handles btnDeletePayer.Click
        If SelectedPayer Is Nothing Then Return
        ' Any answer but Yes leaves the payer in place.
        If MsgBox("Delete the payer " & SelectedPayer.FullPayerName & " and all its recipients?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Delete Payer") <> MsgBoxResult.Yes Then Return
        SelectedPayer.Delete()
        ListPayers(0)
    End Sub

    Private Sub btnAddRecipient_Click(sender As Object, e As EventArgs) Handles btnAddRecipient.Click
        If SelectedPayer Is Nothing Then
            MsgBox("Please add or choose a payer first.", MsgBoxStyle.Information, "Recipients")
            Return
        End If
        Dim recipient = New RecipientVm(_host, SelectedPayer, 0)
        If EditRecipient(recipient) Then ListRecipients(recipient.Id)
    End Sub

    Private Sub btnEditRecipient_Click(sender As Object, e As EventArgs) Handles btnEditRecipient.Click, lstRecipients.DoubleClick
        If SelectedRecipient Is Nothing Then Return
        ' The recipient is rebuilt from its Id under the selected payer, and the list is reloaded
        ' after OK.
        Dim recipient = New RecipientVm(_host, SelectedPayer, SelectedRecipient.Id)
        If EditRecipient(recipient) Then ListRecipients(recipient.Id)
    End Sub

    Private Sub btnDeleteRecipient_Click(sender As Object, e As EventArgs) Handles btnDeleteRecipient.Click
        If SelectedRecipient Is Nothing Then Return
        If MsgBox("Delete the recipient " & SelectedRecipient.FullRecipientName & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Delete Recipient") <> MsgBoxResult.Yes Then Return
        SelectedRecipient.Delete()
        ListRecipients(0)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
