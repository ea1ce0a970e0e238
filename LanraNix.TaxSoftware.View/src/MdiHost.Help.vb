Imports System.Configuration
Imports System.IO
Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' The main window's Help and Utilities items: the tutorial, guides, deadlines, FTE calculator,
''' printer setup, current-year import and upgrade page; the update check is in MdiHost.Updater.vb.
''' </summary>
Partial Class MdiHost

#Region "Help menu"

    Private Sub mnuTutorial_Click(sender As Object, e As EventArgs) Handles mnuTutorial.Click, picQuickHelp.Click
        ' Used by both the menu item and the quick-help picture; it is shown modeless, so each
        ' click opens another window.
        Dim t = New TutorialOnScreen
        t.Show()
    End Sub

    ''' <summary>Opens a document beside the program or an address; tells where it is when it can't.</summary>
    Private Sub OpenDocument(ByVal target As String)
        Try
            ' Process.Start passes the path or address to the shell, which opens it with the
            ' associated program. Any failure, such as a missing file, is caught here so the menu
            ' handlers never throw.
            Process.Start(target)
        Catch ex As Exception
            MsgBox("Unable to open " & target & vbCrLf & ex.Message, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
        End Try
    End Sub

    ''' <summary>The edition's guide, picked as the print window's Help button picks it.</summary>
    Private Sub mnuUserGuide_Click(sender As Object, e As EventArgs) Handles mnuUserGuide.Click
        Dim guide As String
        ' AcaBasic gets HelpFileAca, Accubooks gets Helpfile, and every other edition gets
        ' HelpfileTfp. The name is then joined to the program's folder.
        If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.AcaBasic Then
            guide = CurrMdiHostVm.HelpFileAca
        ElseIf CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Accubooks Then
            guide = CurrMdiHostVm.Helpfile
        Else
            guide = CurrMdiHostVm.HelpfileTfp
        End If
        OpenDocument(Path.Combine(My.Application.Info.DirectoryPath, guide))
    End Sub

    Private Sub mnuVideo_Click(sender As Object, e As EventArgs) Handles mnuVideo.Click
        Dim vm = New TutorialOnScreenVm
        ' Unlike the guide, the video is chosen by "ACA" in the title and is not joined to the
        ' program folder, so it can be an address.
        OpenDocument(If(BaseVm.SoftwareTitle.Contains("ACA"), vm.HowToUseAca, vm.HowToUseSoftware))
    End Sub

    Private Sub mnuInstructions_Click(sender As Object, e As EventArgs) Handles mnuInstructions.Click
        ' The file name comes from the config key and is taken relative to the program folder, as
        ' are the next two.
        OpenDocument(Path.Combine(My.Application.Info.DirectoryPath, ConfigurationManager.AppSettings("IrsInstructions")))
    End Sub

    Private Sub mnuRequest_Click(sender As Object, e As EventArgs) Handles mnuRequest.Click
        OpenDocument(Path.Combine(My.Application.Info.DirectoryPath, ConfigurationManager.AppSettings("ExtensionRequest")))
    End Sub

    Private Sub mnuUpgradeToXL_Click(sender As Object, e As EventArgs) Handles mnuUpgradeToXL.Click
        OpenDocument(Path.Combine(My.Application.Info.DirectoryPath, ConfigurationManager.AppSettings("UpgradeToXL")))
    End Sub

    Private Sub mnuDeadlines_Click(sender As Object, e As EventArgs) Handles mnuDeadlines.Click
        Using f As New FilingDeadlines
            f.ShowDialog(Me)
        End Using
    End Sub

#End Region

#Region "Utilities"

    Private Sub FTECalculator_Click(sender As Object, e As EventArgs) Handles FTECalculator.Click
        Using f As New FteCalculator
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub mnuImportCurrentYear_Click(sender As Object, e As EventArgs) Handles mnuImportCurrentYear.Click
        ' If a datalist form is still open after the children are closed, the import does not
        ' open.
        CloseForms()
        If IsDataListOpen() Then Exit Sub
        Using f As New ImportCurrentYear
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>Printer setup: the printer chosen becomes the one printing returns to.</summary>
    Private Sub mnuTaxPrinter_Click(sender As Object, e As EventArgs) Handles mnuTaxPrinter.Click
        Using dlg As New PrintDialog With {.Document = MainCommonDialogPrint, .UseEXDialog = True}
            ' The printer stored at start (the system default) or chosen last is preselected; an
            ' empty name keeps the dialog's own default.
            If Not String.IsNullOrEmpty(CurrMdiHostVm.DefaultPrinter) Then dlg.PrinterSettings.PrinterName = CurrMdiHostVm.DefaultPrinter
            ' Only OK stores the choice, so a cancelled dialog keeps the previous printer.
            If dlg.ShowDialog(Me) = DialogResult.OK Then CurrMdiHostVm.DefaultPrinter = dlg.PrinterSettings.PrinterName
        End Using
    End Sub

#End Region

End Class
