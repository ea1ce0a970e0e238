Imports LanraNix.TaxSoftware.ViewModel

''' <summary>The edition's title and the program's version.</summary>
Public Class AboutSoftware

    Private Sub AboutSoftware_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblTitle.Text = BaseVm.SoftwareTitle
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString()
        lblCopyright.Text = My.Application.Info.Copyright
    End Sub
End Class
