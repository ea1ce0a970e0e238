''' <summary>
''' The notice shown when a form control's CORRECTED box is checked: how a corrected form is filled in.
''' </summary>
Public Class CorrectMessage

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
