''' <summary>
''' The Reports menu and the import error list: each item opens its report in ReportContainer.
''' The item's text names the report (for ACA, MenuBuilder renames the Payer/Recipient item to the
''' Company/Employee report).
''' </summary>
Partial Class MdiHost

    Private Sub mnuReport_Click(sender As Object, e As EventArgs) Handles mnuMaster.Click, mnuPayerRecipients.Click, mnuSummary.Click, mnuTotals.Click
        ReportContainer.OpenReport(CType(sender, ToolStripMenuItem).Text, Me)
    End Sub

    Private Sub mnuPayerInfo_Click(sender As Object, e As EventArgs) Handles mnuPayerInfo.Click
        ReportContainer.OpenReport("Payer/Recipient Report", Me)
    End Sub

    Private Sub mnuPayeeErr_Click(sender As Object, e As EventArgs) Handles mnuPayeeErr.Click
        ReportContainer.OpenReport("Error", Me)
    End Sub
End Class
