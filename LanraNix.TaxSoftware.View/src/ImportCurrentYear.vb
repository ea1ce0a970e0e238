Imports LanraNix.TaxSoftware.ViewModel

''' <summary>Utilities > Import Current Year Tax Forms: a workbook's forms into this year's data.</summary>
Public Class ImportCurrentYear

    Private Sub cmdBrowse_Click(sender As Object, e As EventArgs) Handles cmdBrowse.Click
        ' Only a confirmed choice replaces the path; Cancel leaves the box as it was.
        If dlgOpen.ShowDialog(Me) = DialogResult.OK Then txtFile.Text = dlgOpen.FileName
    End Sub

    Private Sub cmdImport_Click(sender As Object, e As EventArgs) Handles cmdImport.Click
        ' File.Exists is false for an empty or nonexistent path, so the import starts only on an
        ' existing file.
        If Not IO.File.Exists(txtFile.Text) Then
            MsgBox("Choose the spreadsheet to import.", MsgBoxStyle.Exclamation, Text)
            Exit Sub
        End If
        ' A new view model is made on each click, so Imported and Failed count this import alone.
        Dim vm As New ImportCurrentYearVm
        Try
            Cursor = Cursors.WaitCursor
            vm.Import(txtFile.Text)
        Catch ex As Exception
            MsgBox("The spreadsheet could not be read: " & ex.Message, MsgBoxStyle.Exclamation, Text)
            Exit Sub
        Finally
            ' This runs on success and also on the Exit Sub inside the Catch, so the wait cursor
            ' does not stay after either outcome.
            Cursor = Cursors.Default
        End Try
        lblResult.Text = String.Format("{0} forms imported, {1} rows with errors.", vm.Imported, vm.Failed)
        ' When rows failed, the user is pointed to the import error list. A read failure never
        ' reaches this point and leaves the result label unchanged.
        If vm.Failed > 0 Then
            MsgBox(String.Format("{0} forms imported. {1} rows were not imported: Payers & Recipients > View Import Error List shows why.", vm.Imported, vm.Failed), MsgBoxStyle.Information, Text)
        Else
            MsgBox(String.Format("{0} forms imported.", vm.Imported), MsgBoxStyle.Information, Text)
        End If
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Close()
    End Sub
End Class
