Imports System.Configuration
Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' The main window's e-file menus: the account wizard, the sign-in routes (LoginIn's MenuTitle), the
''' export of payers and recipients, and the e-file benefits and account notes.
''' </summary>
Partial Friend Class MdiHost

    ''' <summary>
    ''' Opening the E-File menu sets its items from the stored account, as MenuBuilder does at start:
    ''' with an account in use only the filing items are on, else only account creation.
    ''' </summary>
    Private Sub mnuEfile_Click(sender As Object, e As EventArgs) Handles mnuEfile.Click
        Dim ds As DataSet = DbUtils.ExecuteSqLiteDataset(ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString(), QueryBuilder.GetPreparer)
        Dim isUsed As Boolean = ds.Tables(0).Rows(0).Item("IsUsed").ToString() = "True"
        mnuEfileAccount.Enabled = Not isUsed
        mnuElectronicFiling.Enabled = isUsed
        mnuEfileProgress.Enabled = isUsed
        mnuEfileSite.Enabled = isUsed
        mnuEfileSettings.Enabled = isUsed
    End Sub

    Private Sub mnuEfileAccount_Click(sender As Object, e As EventArgs) Handles mnuEfileAccount.Click
        CloseForms()
        Dim createAccountForm As New CreateAcount(CurrMdiHostVm)
        createAccountForm.StartPosition = FormStartPosition.CenterScreen
        createAccountForm.ShowDialog()
    End Sub

    Private Sub mnuElectronicFiling_Click(sender As Object, e As EventArgs) Handles mnuElectronicFiling.Click
        ShowLogin("ElectronicFiling")
    End Sub

    Private Sub mnuEfileProgress_Click(sender As Object, e As EventArgs) Handles mnuEfileProgress.Click
        ShowLogin("EfileProgress")
    End Sub

    Private Sub mnuEfileSite_Click(sender As Object, e As EventArgs) Handles mnuEfileSite.Click
        ShowLogin("EfileSite")
    End Sub

    Private Sub mnuEfileSettings_Click(sender As Object, e As EventArgs) Handles mnuEfileSettings.Click
        ShowLogin("EfileSettings")
    End Sub

    Private Sub mnuExportPayerList_Click(sender As Object, e As EventArgs) Handles mnuExportPayerList.Click
        ShowLogin("ExportPayerList", "In order to export your payers and recipients you must log in to your e-file account.")
    End Sub

    ''' <summary>Signs in for the route menuTitle names (LoginIn opens the page or window after).</summary>
    Private Sub ShowLogin(ByVal menuTitle As String, Optional ByVal message As String = Nothing)
        Dim loginForm As New LoginIn(CurrMdiHostVm, Me, menuTitle)
        If message IsNot Nothing Then loginForm.lblLogin.Text = message
        loginForm.StartPosition = FormStartPosition.CenterScreen
        loginForm.ShowDialog()
        loginForm.Dispose()
    End Sub

    ''' <summary>The benefits of e-filing: the start's e-file offer (OptionToEfile), with its ACA text.</summary>
    Private Sub mnuBenefit_Click(sender As Object, e As EventArgs) Handles mnuBenefit.Click
        Dim optionEfileForm As OptionToEfile = New OptionToEfile
        If BaseVm.SoftwareTitle.Contains("ACA") Then
            optionEfileForm.lbMessage.Text = "File your ACA forms online.  Everything is done online eliminating the need for paper." & vbCrLf & "Saving you time, money and resources."
        End If
        optionEfileForm.ShowDialog()
    End Sub

    ''' <summary>The e-file account this program is linked to: its e-mail and e-file site.</summary>
    Private Sub mnuAboutEfileAcct_Click(sender As Object, e As EventArgs) Handles mnuAboutEfileAcct.Click
        Dim row As DataRow = DbUtils.ExecuteSqLiteDataset(ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString(), QueryBuilder.GetPreparer).Tables(0).Rows(0)
        If row("IsAccountCreated").ToString() = "True" Then
            MsgBox("E-file account: " & row("PreparerEmail").ToString() & vbNewLine & "E-file site: " & row("PartnerWebsite").ToString(), MsgBoxStyle.Information, mnuAboutEfileAcct.Text)
        Else
            MsgBox("No e-file account is linked to this program yet." & vbNewLine & "Use E-File, " & mnuEfileAccount.Text & " or " & mnuElectronicFiling.Text & " to sign in.", MsgBoxStyle.Information, mnuAboutEfileAcct.Text)
        End If
    End Sub
End Class
