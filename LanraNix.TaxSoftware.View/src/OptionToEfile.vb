Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' The e-file offer shown at start (MdiHostVm.CheckOptionToEfile). "Do not show this message
''' again" is saved, so the offer is not made again.
''' </summary>
Public Class OptionToEfile

    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        If chkDoNotShow.Checked Then
            Call New MdiHostVm().SaveOptionToEfile("No")
        End If
        Close()
    End Sub
End Class
