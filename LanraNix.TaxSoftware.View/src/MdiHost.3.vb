' Runs the main MDI window's lifecycle. The load handler refuses a second running instance by way
' of a named mutex. It then works through a fixed startup sequence on the shared view model
' CurrMdiHostVm: branding, settings version, database update, updating, registration, rollover
' import, menus, tutorial, temp cleanup, the e-file prompt and the printer lookup.
' CurrMdiHostVm.BInitial stays True for the whole load, and the closing and exit handlers read it
' to refuse shutdown while startup runs. Menu handlers close the open children first and stop if
' any child whose name contains "datalist" is still open afterwards.
Imports LanraNix.TaxSoftware.Enums
Imports System.ServiceModel.Syndication
Imports System.ServiceModel
Imports LanraNix.TaxSoftware.ViewModel
Imports System.Threading
Imports System.IO

Partial Class MdiHost
    Inherits System.Windows.Forms.Form

#Region "Variable"

#End Region

#Region "Form Events"

    ''' <summary>
    ''' Any exception in the sequence lands in the Catch, which shows the message and disables every
    ''' top-level menu. The window stays open but unusable, and BInitial is reset there so the
    ''' window can still be closed.
    ''' </summary>
    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Try
            CurrMdiHostVm.BInitial = True
            Dim applicationName As String = System.IO.Path.GetFileName(System.Environment.GetCommandLineArgs(0))
            ' The mutex is named after the executable's file name, so copies started under the
            ' same file name share it. WaitOne with a zero timeout returns at once, and False
            ' means another process already owns the mutex.
            _objMutex = New Mutex(False, applicationName)
            If Not _objMutex.WaitOne(0, False) Then
                _objMutex.Close()
                _objMutex = Nothing
                ' End stops the process right after the message, so the rest of the load never
                ' runs.
                MsgBox("A copy of application is already running!", , BaseVm.SoftwareTitle)
                End
            End If
            FTECalculator.Enabled = False
            FTECalculator.Visible = False
            ' The title is replaced by the software title only when application settings are
            ' non-empty. Otherwise the designer text stays, and that text is what TaxSoftware and
            ' the branding checks below compare against.
            If CurrMdiHostVm.GetApplicationSettings <> String.Empty Then
                Text = BaseVm.SoftwareTitle
            End If
            CurrMdiHostVm.TaxSoftware = Text
            If CurrMdiHostVm.TaxSoftware = "2019 ACA Software by LanraNix" Then
                Icon = My.Resources.ACA_App
                BackgroundImage = My.Resources.ACA_Background
                mnuData.Text = CurrMdiHostVm.AcaMenuDataText
            End If
            ' These keyword checks run after the exact-title check above and overwrite its icon
            ' and background whenever the title contains either keyword.
            If Text.Contains("LaserLink") Then
                Icon = My.Resources.LSL_App
                BackgroundImage = My.Resources.LSL_Background
            ElseIf Text.Contains("TFP") Then

                Icon = My.Resources.TFP_App
                BackgroundImage = My.Resources.TFP_background
            End If

            Cursor = Cursors.WaitCursor
            ' Update release version in XMLSeting file
            If Not CurrMdiHostVm.IsExistedVersion Then
                CurrMdiHostVm.CreateTitleVersionInSetting()
            End If

            Dim dbVersion As String = "v" & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
            If CurrMdiHostVm.IsDifferentVersion(dbVersion) Then
                Dim frmDbUpdate As DbUpdate = New DbUpdate
                frmDbUpdate.ShowDialog()
            End If
            Cursor = Cursors.Default
            StartUpdating()
            Dim registerStatus As String = CurrMdiHostVm.CheckRegistration()

            ' CheckRegistration returns a string, and only the exact text "False" counts as
            ' unregistered. The registration dialog runs modally, and the rollover step below is
            ' skipped for that status.
            If CurrMdiHostVm.BInitial AndAlso registerStatus = "False" Then
                Dim registrationForm As FrmRegistration = New FrmRegistration
                registrationForm.ShowDialog()
            End If

            Dim rolloverVm = New RolloverDataVm()
            Dim strPreviousYearPath As String
            If CurrMdiHostVm.BInitial AndAlso registerStatus <> "False" Then
                ' The result is either a path to prior-year data or the marker "NoAction". A path
                ' is prefilled in the rollover dialog.
                strPreviousYearPath = rolloverVm.CheckLastYearDataImport()
                If strPreviousYearPath <> "NoAction" Then
                    Dim rolloverDataForm As RollOverData = New RollOverData
                    rolloverDataForm.txtPath.Text = strPreviousYearPath
                    rolloverDataForm.ShowDialog()
                End If
            End If
            AddEventHandlers()
            ' The menu layout depends on SoftwareVersion, and the final Else covers every version
            ' other than the two basic ones. Each branch assigns a new MenuStrip to MainMenuStrip1
            ' after building. Nothing is built when settings are empty.
            Dim menu = New MenuBuilder(Nothing)
            If CurrMdiHostVm.GetApplicationSettings <> String.Empty Then
                If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.LaserLinkBasic Then
                    menu.MenuLsl()
                    MainMenuStrip1 = New MenuStrip
                    If CurrMdiHostVm.CheckXLversion = True Then
                        ' Not show menu item 'Upgrade to XL Software'
                        mnuDivider5.Visible = False
                        mnuUpgradeToXL.Visible = False
                    End If
                ElseIf CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.TfpBasic Then
                    menu.MenuTfp()
                    MainMenuStrip1 = New MenuStrip
                Else
                    menu.MenuAca()
                    MainMenuStrip1 = New MenuStrip
                    ' Hide Totals in 'Fill Data Entry Forms' for ACA
                    mnuTotals.Visible = False
                End If
            End If

            ' Dynamic the UserGuide menu is matched with SoftwareTitle name
            mnuUserGuide.Text = String.Format("{0} User Guide", BaseVm.SoftwareTitle)

            ' The tutorial window is shown non-modally, so the load continues while it is open,
            ' and BTutorial is then cleared.
            If (New TutorialOnScreenVm).CheckTutorial() Then
                Dim t = New TutorialOnScreen
                t.Show()
                CurrMdiHostVm.BTutorial = False
            End If

            CleanUpTempFolder()

            'disable File/Efile 
            If mnuEfileAccount.Enabled = True Then
                ' The e-file sub-items are disabled whenever the account item is enabled.
                mnuEfileProgress.Enabled = False
                mnuEfileSite.Enabled = False
                mnuEfileSettings.Enabled = False
            End If
            If CurrMdiHostVm.CheckOptionToEfile Then
                Dim optionEfileForm As OptionToEfile = New OptionToEfile
                If BaseVm.SoftwareTitle.Contains("ACA") Then
                    optionEfileForm.lbMessage.Text = "File your ACA forms online.  Everything is done online eliminating the need for paper." & vbCrLf & "Saving you time, money and resources."
                End If
                optionEfileForm.ShowDialog()
            End If
            CurrMdiHostVm.DeleteTestSiteConfig()
            CurrMdiHostVm.DefaultPrinter = GetDefaultPrinterName()
            ' Clearing BInitial last marks startup as finished, which is what lets FormClosing and
            ' mnuExit proceed.
            CurrMdiHostVm.BInitial = False
        Catch ex As Exception
            Dim sMsg As String = ex.Message
            MsgBox("A database related issue is happening, please contact customer support or try to update the software." & vbCrLf & vbCrLf & sMsg, , BaseVm.SoftwareTitle)
            CurrMdiHostVm.BInitial = False
            mnuFile.Enabled = False
            mnuData.Enabled = False
            FTECalculator.Enabled = False
            mnuTaxForm.Enabled = False
            mnuPrint.Enabled = False
            mnuEfile.Enabled = False
            mnuReports.Enabled = False
            mnuMaintenance.Enabled = False
            mnuHelp.Enabled = False


        End Try

    End Sub
    ''' <summary>
    ''' While startup is running, the close is cancelled with a notice. Otherwise the children are
    ''' closed one by one. If a datalist child is still open afterwards, the handler returns before
    ''' saving the data path and cleaning the temp folder.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim bValidate As Boolean = False
        If CurrMdiHostVm.BInitial Then
            MsgBox("Initializing ...  Please wait.", MsgBoxStyle.Information, BaseVm.SoftwareTitle)
            e.Cancel = True
            bValidate = True
        End If

        If Not bValidate Then
            ' Close all other children
            For Each child As Form In Me.MdiChildren
                child.Close()
            Next
            If (Me.MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() > 0) Then
                Exit Sub
            End If
            CurrMdiHostVm.SaveDataPathLocation()
            'clean up temp folder
            CurrMdiHostVm.CleanUpTempFolder()
            Try
                CurrMdiHostVm.BExit = False
                ' Yes sets BExit and opens the backup dialog modally, while No compacts the
                ' database. Errors raised during this prompt are ignored.
                Dim result1 = MsgBox("We recommend you back up data after every use." & vbCrLf &
                       "Would you like to back up your data now?", vbYesNo + vbInformation, "Data Backup")
                If (result1 = MsgBoxResult.Yes) Then
                    CurrMdiHostVm.BExit = True
                    Dim backupForm = New BackupRestore()
                    backupForm.ShowDialog()
                ElseIf (result1 = MsgBoxResult.No) Then
                    CurrMdiHostVm.CompactDb()
                    e.Cancel = False
                End If
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Refreshing on resize redraws the whole form, background image included, at the new size.
    ''' </summary>
    Private Sub frmMain_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub
#End Region

#Region "Function Menu event"

    ''' <summary>
    ''' Reuses an open ManagePayersAndRecipients child if there is one; otherwise it creates one
    ''' bound to the shared view model. When the tutorial check passes, the tutorial opens with
    ''' index 1 selected in both of its tab controls.
    ''' </summary>
    Private Sub mnuManageFilersAndRecipients_Click(sender As Object, e As EventArgs) Handles mnuManageFilersAndRecipients.Click
        CloseForms()
        If (Me.MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() > 0) Then
            Exit Sub
        End If

        Try
            Dim frm As Form = Me.MdiChildren.FirstOrDefault(Function(f)
                                                                Return TypeOf f Is ManagePayersAndRecipients
                                                            End Function)
            If frm IsNot Nothing Then
                frm.Show()
            Else
                Dim managePayersForm As ManagePayersAndRecipients
                managePayersForm = New ManagePayersAndRecipients(CurrMdiHostVm)
                managePayersForm.Show()
            End If
            If (New TutorialOnScreenVm()).CheckTutorial() Then
                Dim t = New TutorialOnScreen
                t.Show()
                t.tabTutorial.SelectedIndex = 1
                t.TabACAguide.SelectedIndex = 1
            End If
        Catch exmgrclick As Exception
            MsgBox(exmgrclick.Message, MsgBoxStyle.Information, "Payer/Recipient")
        End Try

    End Sub

    ''' <summary>
    ''' The About dialog opens modally, after the same close-and-check guard the other menu handlers
    ''' use.
    ''' </summary>
    Private Sub mnuAboutTaxSoftware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAboutTaxSoftware.Click

        CloseForms()
        If (Me.MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() > 0) Then
            Exit Sub
        End If

        Dim aboutForm = New AboutSoftware()
        aboutForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Mirrors the guard in FormClosing. Calling Me.Close still raises FormClosing, so the backup
    ''' prompt runs there.
    ''' </summary>
    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        If Not CurrMdiHostVm.BInitial Then
            ' Close all other children
            For Each child As Form In Me.MdiChildren
                child.Close()
            Next
            If (Me.MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() > 0) Then
                Exit Sub
            End If
            Me.Close()

        Else
            MsgBox("Initializing ...  Please wait.", MsgBoxStyle.Information, BaseVm.SoftwareTitle)
        End If
    End Sub
#End Region

End Class
