''' <summary>The e-file note the print screen shows beside itself (Panel2 in the ACA edition, Panel1 otherwise).</summary>
Public Class EfileMsg
    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Close()
    End Sub
End Class
