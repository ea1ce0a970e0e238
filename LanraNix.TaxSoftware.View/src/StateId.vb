Imports LanraNix.TaxSoftware.ViewModel

''' <summary>The state id numbers of one payer: a state code and its id, added or deleted here.</summary>
Public Class StateId
    Private ReadOnly _payerId As Integer
    Private ReadOnly _vm As New StateCodeVm()

    Public Sub New(ByVal payerId As Integer)
        InitializeComponent()
        _payerId = payerId
        ' The code list holds every UsaStateEnum name except NotSet, in enum order.
        cboStateCode.Items.AddRange([Enum].GetNames(GetType(UsaStateEnum)).Where(Function(s) s <> UsaStateEnum.NotSet.ToString()).ToArray())
        ListStateIds()
    End Sub

    Private Sub ListStateIds()
        ' The grid is rebound after each add or delete to reload it from the view model.
        ' DataBindingComplete then hides Id again.
        dgvStateIds.DataSource = _vm.GetStateIds(_payerId)
    End Sub

    Private Sub dgvStateIds_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles dgvStateIds.DataBindingComplete
        ' Id is hidden, not removed, because btnDelete reads it from the current row.
        If dgvStateIds.Columns.Contains("Id") Then dgvStateIds.Columns("Id").Visible = False
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' SaveStateId answers with a field-to-message list, and the code treats an empty list as a
        ' successful save.
        Dim errors = _vm.SaveStateId(_payerId, cboStateCode.Text, txtStateId.Text)
        If errors.Count > 0 Then
            Using presenter As New MessagePresenter(errors)
                presenter.ShowDialog(Me)
            End Using
            Return
        End If
        ' The inputs are cleared only after a save, so rejected input stays on screen to be
        ' corrected.
        cboStateCode.Text = ""
        txtStateId.Text = ""
        ListStateIds()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        ' An empty grid has no current row, so nothing is deleted.
        If dgvStateIds.CurrentRow Is Nothing Then Return
        _vm.DeleteStateId(CInt(dgvStateIds.CurrentRow.Cells("Id").Value))
        ListStateIds()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
