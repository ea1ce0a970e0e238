''' <summary>Shows a list of messages (a validator's field → message list) until OK is pressed.</summary>
Public Class MessagePresenter

    Public Sub New(ByVal messages As Dictionary(Of String, String))
        InitializeComponent()
        lblMessages.Text = String.Join(Environment.NewLine, messages.Values)
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Close()
    End Sub
End Class
