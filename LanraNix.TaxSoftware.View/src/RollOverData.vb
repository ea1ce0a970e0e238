Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Imports last year's payers and recipients (RolloverDataVm) from the data file in txtPath,
''' which the caller fills with RolloverDataVm.CheckLastYearDataImport's answer.
''' </summary>
Public Class RollOverData

    Private ReadOnly _vm As New RolloverDataVm

    Private Sub cmdBrowse_Click(sender As Object, e As EventArgs) Handles cmdBrowse.Click
        If dlgOpen.ShowDialog(Me) = DialogResult.OK Then txtPath.Text = dlgOpen.FileName
    End Sub

    Private Sub cmdImport_Click(sender As Object, e As EventArgs) Handles cmdImport.Click
        Try
            Dim payers = _vm.ImportLastYearData(txtPath.Text.Trim())
            If payers = 0 Then
                MsgBox("There is nothing to import: last year's data holds no payers.", MsgBoxStyle.Information, Text)
                Return
            End If
            MsgBox(payers & " payer(s) and their recipients were imported.", MsgBoxStyle.Information, Text)
            DialogResult = DialogResult.OK
        Catch ex As Exception
            MsgBox("Last year's data could not be imported." & vbCrLf & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, Text)
        End Try
    End Sub
End Class
