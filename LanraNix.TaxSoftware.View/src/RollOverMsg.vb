''' <summary>A small message window beside the print screen (the test-print advice, the e-file notes).</summary>
Public Class RollOverMsg
    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click, cmdOK.Click
        Close()
    End Sub
End Class
