Imports LanraNix.TaxSoftware.ViewModel

Partial Class ReportContainer

    ''' <summary>
    ''' Opens a report as the Reports menu does: asks for the tax form of a Summary or Totals
    ''' report, loads the report's tables into ReportContainerVm and shows the container, as a
    ''' child of host when host is the main window. Returns Nothing when the form choice is
    ''' cancelled.
    ''' </summary>
    Public Shared Function OpenReport(ByVal report As String, Optional ByVal host As Form = Nothing) As ReportContainer
        Dim formType As String = ""
        If report = "Summary Report" OrElse report = "Totals Report" Then
            Using picker As New ReportFormPicker(report)
                If picker.ShowDialog(host) <> DialogResult.OK OrElse picker.SelectedForm Is Nothing Then Return Nothing
                formType = picker.SelectedForm
            End Using
        End If

        Dim vm As New ReportContainerVm
        vm.LoadReport(report, formType)

        Dim viewer As New ReportContainer With {.Report = report, .Form = formType}
        If host IsNot Nothing AndAlso host.IsMdiContainer Then viewer.MdiParent = host
        viewer.Show()
        Return viewer
    End Function
End Class
