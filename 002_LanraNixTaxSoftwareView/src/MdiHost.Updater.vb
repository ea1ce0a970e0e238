''' <summary>
''' The update check that the start calls (MdiHost.3.vb). The update feed and its menu item are
''' [Help]'s (issue 16), which writes the check here.
''' </summary>
Partial Class MdiHost

    Private Sub StartUpdating()
    End Sub
End Class
