Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Told when an e-file account exists for the e-mail but the password is wrong: shows the service's
''' password-reset link (GetWebsite), which opens in the browser.
''' </summary>
Public Class InvalidMessage
    ''' <summary>The password-reset address, set by the caller before ShowDialog.</summary>
    Public GetWebsite As String
    Private ReadOnly _currMdiHostVm As MdiHostVm

    Public Sub New(ByVal currentMdiHostVm As MdiHostVm)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
    End Sub

    Private Sub InvalidMessage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lnkReset.Text = GetWebsite
    End Sub

    Private Sub lnkReset_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkReset.LinkClicked
        Try
            Process.Start(GetWebsite)
        Catch ex As Exception
            MsgBox("Unable to open " & GetWebsite & vbCrLf & ex.Message, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
        End Try
    End Sub
End Class
