Imports LanraNix.TaxSoftware.ViewModel

''' <summary>Important Filing Deadlines (Help menu): the FilingDeadlines rows of the edition.</summary>
Public Class FilingDeadlines

    Private Sub FilingDeadlines_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        grdDeadlines.DataSource = New FilingDeadlinesVm().GetDeadlines()
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Close()
    End Sub
End Class
