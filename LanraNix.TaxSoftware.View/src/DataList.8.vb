Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Friend Class DataList
    Inherits System.Windows.Forms.Form

    ''' <summary>True while the payer combo is set back to the payer of a form with unsaved changes.</summary>
    Private _revertingPayer As Boolean

    ''' <summary>
    ''' Opens the data-entry window for one form type: the control of that type is placed on the
    ''' Form tab and shares the host's view model.
    ''' </summary>
    Public Sub New(ByVal mdiHostVm As MdiHostVm, ByVal formType As IrsFormType)
        Me.New()
        _vm = New DataListVm(formType)
        CurrentMdiHostVm = mdiHostVm
        SelectedIrsForm = formType
        Dim uc = FormControl()
        If uc IsNot Nothing Then
            uc.CurrentMdiHostVm = mdiHostVm
            tabIrsForm1099misc.Controls.Add(uc)
        End If
    End Sub

    ''' <summary>The form control of SelectedIrsForm, or Nothing for a type that has none.</summary>
    Private Function FormControl() As Object
        Select Case SelectedIrsForm
            Case IrsFormType._1094B : Return IrsForm1094Bvb1
            Case IrsFormType._1094C : Return IrsForm1094Cuc1
            Case IrsFormType._1095B : Return IrsForm1095Buc1
            Case IrsFormType._1095C : Return IrsForm1095Cuc1
            Case IrsFormType._1096 : Return IrsForm1096Uc1
            Case IrsFormType._1098 : Return IrsForm1098Uc1
            Case IrsFormType._1098e : Return IrsForm1098Euc1
            Case IrsFormType._1098t : Return IrsForm1098Tuc1
            Case IrsFormType._1099a : Return IrsForm1099Auc1
            Case IrsFormType._1099b : Return IrsForm1099Buc1
            Case IrsFormType._1099c : Return IrsForm1099Cuc1
            Case IrsFormType._1099cap : Return IrsForm1099CapUc1
            Case IrsFormType._1099div : Return IrsForm1099DivUc1
            Case IrsFormType._1099g : Return IrsForm1099Guc1
            Case IrsFormType._1099int : Return IrsForm1099IntUc1
            Case IrsFormType._1099ltc : Return IrsForm1099LtcUc1
            Case IrsFormType._1099misc : Return IrsForm1099MiscUc1
            Case IrsFormType._1099oid : Return IrsForm1099OidUc1
            Case IrsFormType._1099patr : Return IrsForm1099PatrUc1
            Case IrsFormType._1099q : Return IrsForm1099Quc1
            Case IrsFormType._1099r : Return IrsForm1099Ruc1
            Case IrsFormType._1099s : Return IrsForm1099Suc1
            Case IrsFormType._1099sa : Return IrsForm1099SaUc1
            Case IrsFormType._3921 : Return IrsForm3921Uc1
            Case IrsFormType._3922 : Return IrsForm3922Uc1
            Case IrsFormType._5498 : Return IrsForm5498Uc1
            Case IrsFormType._5498esa : Return IrsForm5498EsaUc1
            Case IrsFormType._5498sa : Return IrsForm5498SaUc1
            Case IrsFormType._W2 : Return UcIrsFormW2
            Case IrsFormType._W2c : Return IrsFormW2Cuc1
            Case IrsFormType._W2g : Return IrsFormW2GUc1
            Case IrsFormType._W3 : Return UcIrsFormW3
            Case IrsFormType._W3C : Return IrsFormW3Cuc1
        End Select
        Return Nothing
    End Function

    ''' <summary>The transmittals: their lists follow the filing method (cbGetEfile).</summary>
    Private Function IsTransmittal() As Boolean
        Return {IrsFormType._W3, IrsFormType._W3C, IrsFormType._1096, IrsFormType._1094B, IrsFormType._1094C}.Contains(SelectedIrsForm)
    End Function

    ''' <summary>The payers into cboCompany, after a "Select Payer" entry (index 0, no payer).</summary>
    Private Sub CopyVmToView()
        If CurrentMdiHostVm.Filers.Count = 0 Then CurrentMdiHostVm.GetFilers()
        Dim filers As New List(Of FilerVm) From {New FilerVm() With {.EntityName1 = SelectPayer}}
        filers.AddRange(CurrentMdiHostVm.Filers)
        cboCompany.DataSource = filers
        cboCompany.DisplayMember = "EntityName1"
        cboCompany.ValueMember = "Id"
    End Sub

    ''' <summary>A W-3 with no W-2 for the payer and filing method: the control is emptied.</summary>
    Private Sub SetW3()
        UcIrsFormW3.ResetWithoutRecipient()
        MsgBox("No W-3 information for this Filing Method.", MsgBoxStyle.Information, "Reminder")
    End Sub

    Private Sub cboCompany_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboCompany.SelectedValueChanged
        If _revertingPayer OrElse _vm Is Nothing Then Return
        ' Yes (6) goes back to the edited form of the payer chosen before.
        If UnsavedPopup() = 6 Then
            _revertingPayer = True
            cboCompany.SelectedItem = SelectedFiler
            _revertingPayer = False
            Return
        End If
        ResetButton()
        If cboCompany.SelectedIndex <= 0 Then
            SelectedFiler = Nothing
            CurrentFilerId = 0
            dgvRecipFormsNotReadyForFiling.DataSource = Nothing
            dgvRecipFormsReadyForFiling.DataSource = Nothing
            Return
        End If
        SelectedFiler = CType(cboCompany.SelectedItem, FilerVm)
        CurrentFilerId = SelectedFiler.Id
        If IsTransmittal() Then
            ' Every transmittal offers its filing method.
            lbFilingMethod.Visible = True
            cbGetEfile.Visible = True
            cbGetEfile_SelectedValueChanged(cbGetEfile, EventArgs.Empty)
        Else
            CollectingRecipients()
        End If
    End Sub

    ''' <summary>Opens the saved form of the row clicked in the ready-to-file list.</summary>
    Private Sub dgvRecipFormsReadyForFiling_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRecipFormsReadyForFiling.CellClick
        If e.RowIndex < 0 OrElse SelectedFiler Is Nothing OrElse SelectedFiler.Id = 0 OrElse IsTransmittal() Then Return
        If UnsavedPopup() = 6 Then
            For Each row As DataGridViewRow In dgvRecipFormsReadyForFiling.Rows
                If row.Cells(0).Value = _selectedRecipientId AndAlso CStr(row.Cells(5).Value) = _selectedtransId Then
                    dgvRecipFormsReadyForFiling.CurrentCell = row.Cells(1)
                    Exit For
                End If
            Next
            Return
        End If
        dgvRecipFormsNotReadyForFiling.ClearSelection()
        ' Mono raises CellClick before it selects the clicked row: the row is selected here.
        dgvRecipFormsReadyForFiling.ClearSelection()
        dgvRecipFormsReadyForFiling.Rows(e.RowIndex).Selected = True
        _selectedRecipientId = DgvGetRecipientVm(sender)
        _selectedtransId = dgvClientIdVM(sender)
        CurrentFilerId = SelectedFiler.Id
        cmdCompPrint.Enabled = True
        btnSave.Enabled = True
        cmdDelete.Visible = True
        cmdDelete.Enabled = True
        CmdCancel.Visible = False
        FormControl().SetViewModel(_selectedRecipientId, CurrentFilerId, _selectedtransId)
    End Sub

    ''' <summary>Saves the form on screen: its refusals are shown, a saved form moves to the ready list.</summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim uc = FormControl()
        If uc Is Nothing Then Return
        Dim result As Dictionary(Of String, String) = uc.Save()
        If result Is Nothing Then Return
        If result.Count > 0 Then
            Dim presenter = New MessagePresenter(result)
            presenter.ShowDialog(Me)
            Return
        End If
        CollectingRecipients()
        ' The saved form's row is selected again, so that Delete acts on it.
        If IsTransmittal() Then Return
        For Each row As DataGridViewRow In dgvRecipFormsReadyForFiling.Rows
            If row.Cells(0).Value = uc.Vm.RecipientId AndAlso CStr(row.Cells(5).Value) = uc.Vm.TransId Then
                dgvRecipFormsReadyForFiling.CurrentCell = row.Cells(1)
                row.Selected = True
                _selectedRecipientId = uc.Vm.RecipientId
                _selectedtransId = uc.Vm.TransId
                Exit For
            End If
        Next
    End Sub
End Class
