' Event handlers for the DataList form, which ties the two recipient grids to the input control
' for each form type. SelectedIrsForm picks which control's Delete runs and which form name the
' print window receives. UnsavedPopup guards both delete and close: a return of 6 drops the delete
' and restores the grid selection, or cancels the close. Printing first checks for a downloaded
' update. It then closes this form and, only if that disposed it, calls MdiHost.CloseForms and
' opens a TaxPrint child.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Partial Class DataList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both grids are repainted every time the form is activated, including when the user returns
    ''' from another window.
    ''' </summary>
    Private Sub DataList_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        dgvRecipFormsNotReadyForFiling.Refresh()
        dgvRecipFormsReadyForFiling.Refresh()
    End Sub

    ''' <summary>
    ''' Deletion goes through the user control for the selected form type, not through the grid rows
    ''' themselves.
    ''' </summary>
    Private Sub cmdDelete_Click(sender As Object, e As EventArgs) Handles cmdDelete.Click
        ' When UnsavedPopup returns 6, nothing is deleted and the row that matches the stored
        ' selection is made current again.
        If UnsavedPopup() = 6 Then
            For Each dgvRow As DataGridViewRow In dgvRecipFormsReadyForFiling.Rows
                ' A row matches only if both the recipient id in cell 0 and the transaction id in
                ' cell 5 equal the stored values. If no row matches, the loop ends without
                ' changing any selection.
                If dgvRow.Cells(0).Value = _selectedRecipientId AndAlso dgvRow.Cells(5).Value = _selectedtransId Then
                    dgvRecipFormsReadyForFiling.CurrentCell = dgvRow.Cells(1)
                    ' Clearing the other grid leaves exactly one highlighted selection, in the
                    ' ready-for-filing grid.
                    dgvRecipFormsNotReadyForFiling.ClearSelection()
                    Exit For
                End If
            Next
            ' Leaving here skips the delete and the record-count refresh below.
            Exit Sub
        End If
        ' Nothing happens if no row is selected in the ready-for-filing grid.
        If dgvRecipFormsReadyForFiling.SelectedRows.Count >= 1 Then
            ' There is no Case Else. Types without a case here (W-3, W-3C, 1094-B, 1094-C, 1096)
            ' delete nothing, but still run the reload and button changes below.
            Select Case SelectedIrsForm
                Case IrsFormType._1099misc
                    IrsForm1099MiscUc1.Delete()
                Case IrsFormType._W2
                    UcIrsFormW2.Delete()
                Case IrsFormType._1098
                    IrsForm1098Uc1.Delete()
                Case IrsFormType._3921
                    IrsForm3921Uc1.Delete()
                Case IrsFormType._3922
                    IrsForm3922Uc1.Delete()
                Case IrsFormType._1098t
                    IrsForm1098Tuc1.Delete()
                Case IrsFormType._1099int
                    IrsForm1099IntUc1.Delete()
                Case IrsFormType._1099sa
                    IrsForm1099SaUc1.Delete()
                Case IrsFormType._W2g
                    IrsFormW2GUc1.Delete()
                Case IrsFormType._W2c
                    IrsFormW2Cuc1.Delete()
                Case IrsFormType._1099oid
                    IrsForm1099OidUc1.Delete()
                Case IrsFormType._5498esa
                    IrsForm5498EsaUc1.Delete()
                Case IrsFormType._5498sa
                    IrsForm5498SaUc1.Delete()
                Case IrsFormType._5498
                    IrsForm5498Uc1.Delete()
                Case IrsFormType._1098e
                    IrsForm1098Euc1.Delete()
                Case IrsFormType._1099c
                    IrsForm1099Cuc1.Delete()
                Case IrsFormType._1099cap
                    IrsForm1099CapUc1.Delete()
                Case IrsFormType._1099a
                    IrsForm1099Auc1.Delete()
                Case IrsFormType._1099q
                    IrsForm1099Quc1.Delete()
                Case IrsFormType._1099patr
                    IrsForm1099PatrUc1.Delete()
                Case IrsFormType._1099b
                    IrsForm1099Buc1.Delete()
                Case IrsFormType._1095B
                    IrsForm1095Buc1.Delete()
                Case IrsFormType._1095C
                    IrsForm1095Cuc1.Delete()
                Case IrsFormType._1099ltc
                    IrsForm1099LtcUc1.Delete()
                Case IrsFormType._1099div
                    IrsForm1099DivUc1.Delete()
                Case IrsFormType._1099s
                    IrsForm1099Suc1.Delete()
                Case IrsFormType._1099r
                    IrsForm1099Ruc1.Delete()
                Case IrsFormType._1099g
                    IrsForm1099Guc1.Delete()
            End Select
            ' This must run before SetRecordCount so the counts come from the grids as
            ' CollectingRecipients leaves them.
            CollectingRecipients()
            _vm.SetRecordCount(dgvRecipFormsNotReadyForFiling, pnlCount1, dgvRecipFormsReadyForFiling, pnlCount2)
            ' After a delete, all four edit buttons stay disabled.
            CmdCancel.Enabled = False
            cmdDelete.Enabled = False
            btnSave.Enabled = False
            cmdNew.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Disposing inside FormClosing is what lets cmdCompPrint_Click tell whether the close went
    ''' ahead.
    ''' </summary>
    Private Sub DataList_FormClosing(sender As Object, e As FormClosingEventArgs) _
        Handles Me.FormClosing

        ' A return of 6 keeps the form open. Dispose is skipped, so IsDisposed stays False.
        If UnsavedPopup() = 6 Then
            e.Cancel = True
            Return
        End If
        Me.Dispose()
        e.Cancel = False
    End Sub

    Private Sub DataList_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub cmdCompPrint_Click(sender As Object, e As EventArgs) Handles cmdCompPrint.Click

        ' When an update has been downloaded, this click never opens a print window. That holds
        ' whether the user chooses OK (which runs the updater) or Cancel.
        If MdiHost.CheckUpdater() = MdiHost.UpdaterStatus.Downloaded Then
            Dim result = MsgBox("New update available. Do you want to install?", MsgBoxStyle.OkCancel, "New version found")
            If result = vbOK Then MdiHost.RunUpdater(MdiHost.GetUpdater)
            Exit Sub
        End If

        ' Close raises FormClosing. For example, if UnsavedPopup returns 6 there, the close is
        ' canceled, IsDisposed is False, and the handler ends with no further action.
        Me.Close()
        If (Me.IsDisposed) Then
            ' All later steps run only after this form has been disposed.
            MdiHost.CloseForms()

            ' This is only a reminder; printing continues without an internet connection.
            If (Not (CurrentMdiHostVm.HaveInternetConnection())) Then MsgBox("You must have Internet Access to ensure that you have the latest updates." & vbCrLf & vbCrLf & "If you have further questions, please contact customer support.", MsgBoxStyle.Information, "Reminder")

            Dim tutorialOnScreenVm As New TutorialOnScreenVm
            ' The tutorial window opens only when CheckTutorial returns True, and it opens
            ' alongside the print window rather than instead of it.
            If (tutorialOnScreenVm.CheckTutorial()) Then

                Dim FTutorial As TutorialOnScreen = New TutorialOnScreen()
                FTutorial.Show()
                ' Both tab indexes are set after Show, so the tutorial opens on those tabs.
                FTutorial.tabTutorial.SelectedIndex = 4
                FTutorial.TabACAguide.SelectedIndex = 4
            End If

            ' This default has no filer and no form name. It is the window shown when
            ' SelectedIrsForm matches none of the cases below.
            Dim FCompanyPrint As New TaxPrint(CurrentMdiHostVm, Nothing, Nothing)
            ' Each case passes SelectedFiler together with the printable form name. Summary types
            ' such as W-3, W-3C, 1094-B, 1094-C and 1096 have cases here, even though the delete
            ' switch does not include them.
            Select Case SelectedIrsForm
                Case IrsFormType._1099misc
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-MISC")
                Case IrsFormType._W2
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "W-2")
                Case IrsFormType._1098
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1098")
                Case IrsFormType._3921
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "3921")
                Case IrsFormType._3922
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "3922")
                Case IrsFormType._1098t
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1098-T")
                Case IrsFormType._1099int
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-INT")
                Case IrsFormType._W2g
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "W-2G")
                Case IrsFormType._W2c
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "W-2C")
                Case IrsFormType._1099oid
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-OID")
                Case IrsFormType._1099ltc
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-LTC")
                Case IrsFormType._1099sa
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-SA")
                Case IrsFormType._5498esa
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "5498-ESA")
                Case IrsFormType._5498sa
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "5498-SA")
                Case IrsFormType._5498
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "5498")
                Case IrsFormType._1098e
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1098-E")
                Case IrsFormType._1099c
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-C")
                Case IrsFormType._1099cap
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-CAP")
                Case IrsFormType._1099a
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-A")
                Case IrsFormType._1099q
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-Q")
                Case IrsFormType._1099patr
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-PATR")
                Case IrsFormType._1099b
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-B")
                Case IrsFormType._1095B
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1095-B")
                Case IrsFormType._1099div
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-DIV")
                Case IrsFormType._1099s
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-S")
                Case IrsFormType._1099r
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-R")
                Case IrsFormType._1099g
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1099-G")
                Case IrsFormType._W3
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "W-3")
                    ' Only W-3, 1094-C and 1096 show the filing-method label and the e-file
                    ' checkbox. W-3C and 1094-B leave them as they are.
                    lbFilingMethod.Visible = True
                    cbGetEfile.Visible = True
                Case IrsFormType._W3C
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "W-3C")
                Case IrsFormType._1094B
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1094-B")
                Case IrsFormType._1094C
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1094-C")
                    lbFilingMethod.Visible = True
                    cbGetEfile.Visible = True
                Case IrsFormType._1096
                    ' Unlike the other cases, the 1096 name is read from its control rather than
                    ' written as a fixed string.
                    Dim formName As String = IrsForm1096Uc1.GetFormName()
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, formName)
                    lbFilingMethod.Visible = True
                    cbGetEfile.Visible = True
                Case IrsFormType._1095C
                    FCompanyPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1095-C")
            End Select
            ' The parent is set before Show, as the Print menu does: under Mono, TaxPrint's Load setting
            ' a new parent runs Load twice and leaves the window to fail when it is closed.
            FCompanyPrint.MdiParent = MdiHost
            FCompanyPrint.Show()
        End If

    End Sub

    ''' <summary>
    ''' Clicking the company list hides txtCompList and empties it.
    ''' </summary>
    Private Sub cboCompany_Click(sender As Object, e As EventArgs) Handles cboCompany.Click

        txtCompList.Visible = False
        txtCompList.Text = String.Empty

    End Sub

    ''' <summary>
    ''' SelectedFiler.Id is read directly, so a filer must already be selected when Cancel is
    ''' clicked.
    ''' </summary>
    Private Sub CmdCancel_Click(sender As Object, e As EventArgs) Handles CmdCancel.Click
        ' The control of the selected form type is reset for the selected filer. Delete is then
        ' offered again and Cancel hidden.
        FormControl().SetNewViewModelByBtn(SelectedFiler.Id)
        cmdDelete.Enabled = True
        cmdDelete.Visible = True
        CmdCancel.Enabled = False
        CmdCancel.Visible = False

    End Sub

End Class
