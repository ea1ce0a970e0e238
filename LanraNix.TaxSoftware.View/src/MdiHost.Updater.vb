Imports System.Configuration
Imports System.IO
Imports System.Net
Imports System.ServiceModel.Syndication
Imports System.Xml
Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' The update check: the start runs it in the background (StartUpdating), DataList asks its
''' result before printing (CheckUpdater, GetUpdater, RunUpdater) and Utilities > Check For
''' Updates runs it on request. The feed (RSS or Atom) is at the UpdateFeed setting.
''' </summary>
Partial Class MdiHost

    ''' <summary>Where the update check stands.</summary>
    Public Enum UpdaterStatus
        NotChecked
        Checking
        UpToDate
        Downloaded
        Failed
    End Enum

    Private _updaterStatus As UpdaterStatus = UpdaterStatus.NotChecked
    Private _updater As String
    Private _updateVersion As Version
    Private _updateError As String

    ''' <summary>Checks the update feed in the background at start; a newer installer is downloaded.</summary>
    Public Sub StartUpdating()
        _updaterStatus = UpdaterStatus.Checking
        Task.Run(AddressOf CheckForUpdate)
    End Sub

    Public Function CheckUpdater() As UpdaterStatus
        Return _updaterStatus
    End Function

    ''' <summary>The downloaded installer's path, once the status is Downloaded.</summary>
    Public Function GetUpdater() As String
        Return _updater
    End Function

    Public Sub RunUpdater(ByVal installer As String)
        Process.Start(installer)
    End Sub

    ''' <summary>
    ''' Reads the feed at the UpdateFeed setting (a path relative to the program's folder,
    ''' an absolute path or a URL). Each item's title carries a version and its first link the
    ''' installer; the highest version above the program's own is downloaded to the temp folder.
    ''' </summary>
    Private Sub CheckForUpdate()
        Try
            Dim address = New Uri(New Uri(AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & "/"), ConfigurationManager.AppSettings("UpdateFeed"))
            Dim feed As SyndicationFeed
            Using reader = XmlReader.Create(address.AbsoluteUri)
                feed = SyndicationFeed.Load(reader)
            End Using
            Dim newest As SyndicationItem = Nothing
            Dim newestVersion = GetType(MdiHost).Assembly.GetName().Version
            For Each item In feed.Items
                Dim v As Version = Nothing
                If Version.TryParse(item.Title.Text.Split(" "c).Last().TrimStart("v"c, "V"c), v) AndAlso v > newestVersion Then
                    newest = item
                    newestVersion = v
                End If
            Next
            If newest Is Nothing Then
                _updaterStatus = UpdaterStatus.UpToDate
                Return
            End If
            Dim installer = New Uri(address, newest.Links(0).Uri.OriginalString)
            Dim target = Path.Combine(Path.GetTempPath(), Path.GetFileName(installer.LocalPath))
            Using client As New WebClient()
                client.DownloadFile(installer, target)
            End Using
            _updater = target
            _updateVersion = newestVersion
            _updaterStatus = UpdaterStatus.Downloaded
        Catch ex As Exception
            _updateError = ex.Message
            _updaterStatus = UpdaterStatus.Failed
        End Try
    End Sub

    Private Sub mnuUpdate_Click(sender As Object, e As EventArgs) Handles mnuUpdate.Click
        Cursor = Cursors.WaitCursor
        CheckForUpdate()
        Cursor = Cursors.Default
        Select Case _updaterStatus
            Case UpdaterStatus.Downloaded
                If MsgBox(String.Format("Version {0} is available. Do you want to install it now?", _updateVersion), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "New version found") = MsgBoxResult.Yes Then
                    RunUpdater(GetUpdater())
                End If
            Case UpdaterStatus.UpToDate
                MsgBox("Your software is up to date.", MsgBoxStyle.Information, BaseVm.SoftwareTitle)
            Case Else
                MsgBox("The update check failed: " & _updateError, MsgBoxStyle.Exclamation, BaseVm.SoftwareTitle)
        End Select
    End Sub

End Class
