' Reacts to a change of the filing-method combo on the DataList form by reloading the summary form
' for the selected IRS form type. GetFillingMethod turns the combo text into 0, 1 or 2. Each
' branch passes that number to the view model or the form's user control, and it decides which
' fields stay editable and whether Save is offered. The column header click handlers store the
' clicked column's name in the shared fields ColName and TopColName. ColName is passed to the
' populate calls here, so a header click on the ready grid carries into the next reload.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums

Partial Friend Class DataList
    Inherits System.Windows.Forms.Form

    Private Sub cbGetEfile_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbGetEfile.SelectedValueChanged

        Select Case SelectedIrsForm
            Case SelectedIrsForm._W3
                Dim w3cucc As IrsFormw3Uc = UcIrsFormW3

                ' The W-3 reload runs only when the company combo's selected index is above zero;
                ' index zero or no selection (-1) leaves the grids and buttons as they were.
                If cboCompany.SelectedIndex() > 0 Then
                    ' The control is reset before the grid is reloaded, so the SetViewModel call
                    ' below starts from a reset control.
                    w3cucc.ResetWithoutRecipient()
                    ' Fills the ready grid for the chosen filer and method; ColName is the ready
                    ' grid's last clicked header name, or empty when none was recorded.
                    _vm.PopulateFilledRecipients(SelectedFiler.Id, Me.dgvRecipFormsReadyForFiling, GetFillingMethod(), ColName)
                    dgvRecipFormsReadyForFiling.Refresh()
                    ' A W-3 summary is loaded only when at least one ready recipient row came
                    ' back.
                    If dgvRecipFormsReadyForFiling.RowCount() > 0 Then
                        w3cucc.SetViewModel(SelectedFiler.Id, GetFillingMethod())

                        cmdCompPrint.Enabled = True
                        btnSave.Enabled = True

                        ' Paper filing (1) is the only method that makes the contact and employer
                        ' fields editable and enables the employer-kind and payer-kind check
                        ' boxes, Medicare and third-party sick pay.
                        If GetFillingMethod() = 1 Then

                            w3cucc.txtContactPerson.ReadOnly = False
                            w3cucc.txtPhoneNum.ReadOnly = False
                            w3cucc.txtOfficeOnly.ReadOnly = False
                            w3cucc.txtFaxNum.ReadOnly = False

                            w3cucc.txtOtherEIN.ReadOnly = False
                            w3cucc.txtEstablishmentNumber.ReadOnly = False
                            w3cucc.txtControlNumber.ReadOnly = False



                            w3cucc.cbIsNoneApply.Enabled = True
                            w3cucc.cbIs501c.Enabled = True
                            w3cucc.cbIsStateLocalNon501c.Enabled = True
                            w3cucc.cbIsStateLocal501c.Enabled = True
                            w3cucc.cbIsFederal.Enabled = True

                            w3cucc.cbIs941.Enabled = True
                            w3cucc.cbIsMilitary.Enabled = True
                            w3cucc.cbIs943.Enabled = True
                            w3cucc.cbIs944.Enabled = True
                            w3cucc.cbIsCT1.Enabled = True
                            w3cucc.cbIsHshld.Enabled = True

                            'Enable the Medicare 
                            w3cucc.cbIsMedicare.Enabled = True

                            w3cucc.cbIsThirdPartySickPay.Enabled = True

                            btnSave.Enabled = True
                        Else
                            ' E-File (0) and All (2) lock the contact and employer fields and
                            ' leave Save disabled.
                            w3cucc.txtContactPerson.ReadOnly = True
                            w3cucc.txtPhoneNum.ReadOnly = True
                            w3cucc.txtOfficeOnly.ReadOnly = True
                            w3cucc.txtFaxNum.ReadOnly = True
                            w3cucc.txtEmail.ReadOnly = True

                            w3cucc.txtOtherEIN.ReadOnly = True
                            w3cucc.txtEstablishmentNumber.ReadOnly = True
                            w3cucc.txtControlNumber.ReadOnly = True

                            ' For E-File the third-party sick pay check and the state wages and
                            ' sick pay texts are cleared; for All they keep their values but
                            ' become read-only.
                            If GetFillingMethod() = 0 Then
                                w3cucc.cbIsThirdPartySickPay.Checked = False
                                w3cucc.txtStateWages.Text = String.Empty
                                w3cucc.txtThirdPartySickPay.Text = String.Empty
                            Else
                                w3cucc.txtStateWages.ReadOnly = True
                                w3cucc.txtThirdPartySickPay.ReadOnly = True
                            End If

                            btnSave.Enabled = False

                        End If
                    Else

                        If GetFillingMethod() = 1 Then
                            btnSave.Enabled = True
                        Else
                            btnSave.Enabled = False
                        End If
                        cmdCompPrint.Enabled = False
                        btnSave.Enabled = False

                        ' SetW3 is called and both grids are emptied, so rows loaded for another
                        ' method don't stay listed.
                        SetW3()

                        dgvRecipFormsNotReadyForFiling.DataSource = Nothing
                        dgvRecipFormsReadyForFiling.DataSource = Nothing
                    End If
                End If
                Exit Select
            Case SelectedIrsForm._W3C
                ' Same flow as W-3 but loads W-2C recipients, and unlike the W-3 branch it tells
                ' the user when no rows are ready.
                If cboCompany.SelectedIndex() > 0 Then
                    Me.IrsFormW3Cuc1.ResetWithoutRecipient()
                    _vm.PopulateW2CFilledRecipients(SelectedFiler.Id, Me.dgvRecipFormsReadyForFiling, GetFillingMethod(), ColName)
                    dgvRecipFormsReadyForFiling.Refresh()
                    If dgvRecipFormsReadyForFiling.RowCount() > 0 Then
                        IrsFormW3Cuc1.SetViewModel(SelectedFiler.Id, GetFillingMethod())

                        cmdCompPrint.Enabled = True
                        btnSave.Enabled = True
                    Else
                        cmdCompPrint.Enabled = False
                        btnSave.Enabled = False
                        MsgBox("No W-3C information for this Filing Method.", MsgBoxStyle.Information, "Reminder")
                        dgvRecipFormsNotReadyForFiling.DataSource = Nothing
                        dgvRecipFormsReadyForFiling.DataSource = Nothing
                    End If
                End If
            Case SelectedIrsForm._1094C
                If cboCompany.SelectedIndex() > 0 Then

                    ' 1094-C reuses the W-3 recipient loader, and its SetViewModel takes only the
                    ' filer id, not the method.
                    IrsForm1094Cuc1.ResetWithoutRecipient()
                    _vm.PopulateFilledRecipients(SelectedFiler.Id, Me.dgvRecipFormsReadyForFiling, GetFillingMethod(), ColName)
                    dgvRecipFormsReadyForFiling.Refresh()
                    If dgvRecipFormsReadyForFiling.RowCount() > 0 Then
                        IrsForm1094Cuc1.SetViewModel(SelectedFiler.Id)

                        cmdCompPrint.Enabled = True
                        btnSave.Enabled = True

                    Else
                        cmdCompPrint.Enabled = False
                        btnSave.Enabled = False
                        MsgBox("No 1094-C information for this Filing Method.", MsgBoxStyle.Information, "Reminder")
                        dgvRecipFormsNotReadyForFiling.DataSource = Nothing
                        dgvRecipFormsReadyForFiling.DataSource = Nothing

                    End If
                End If
            Case SelectedIrsForm._1094B
                ' A SetTaxForm result of "1" is treated as no 1094-B forms for this method. Both
                ' grids are then cleared.
                ' Print and Save are offered once the payer has 1094-B totals for the method.
                Dim taxForm As String = IrsForm1094Bvb1.SetTaxForm(IrsForm1094Bvb1.GetFormType, SelectedFiler.Id, GetFillingMethod)
                cmdCompPrint.Enabled = taxForm = "0"
                btnSave.Enabled = taxForm = "0"
                If taxForm = "1" Then
                    MsgBox("No 1094-B information for this Filing Method.", MsgBoxStyle.OkOnly)
                    dgvRecipFormsNotReadyForFiling.DataSource = Nothing
                    dgvRecipFormsReadyForFiling.DataSource = Nothing

                End If

                ' The method label and combo are shown for 1094-B whatever SetTaxForm returned.
                lbFilingMethod.Visible = True
                cbGetEfile.Visible = True

                Exit Select
            Case SelectedIrsForm._1096

                ' For 1096, Paper (1) makes the contact fields editable and enables Save; other
                ' methods also lock the total and federal amount boxes.
                If GetFillingMethod() = 1 Then
                    IrsForm1096Uc1.txtPersonName.ReadOnly = False
                    IrsForm1096Uc1.txtPhone.ReadOnly = False
                    IrsForm1096Uc1.txtEmailAddress.ReadOnly = False
                    IrsForm1096Uc1.txtFaxNum.ReadOnly = False
                    btnSave.Enabled = True

                Else
                    IrsForm1096Uc1.txtPersonName.ReadOnly = True
                    IrsForm1096Uc1.txtPhone.ReadOnly = True
                    IrsForm1096Uc1.txtEmailAddress.ReadOnly = True
                    IrsForm1096Uc1.txtFaxNum.ReadOnly = True
                    IrsForm1096Uc1.txtTotalAmout.ReadOnly = True
                    IrsForm1096Uc1.txtFederal.ReadOnly = True
                    btnSave.Enabled = False

                End If

                ' "1" is treated as no 1096 data for this method, as in the 1094-B case.
                ' Print is offered once a form type with totals for the method is chosen.
                Dim taxForm As String = IrsForm1096Uc1.SetTaxForm(IrsForm1096Uc1.GetFormType, SelectedFiler.Id, GetFillingMethod)
                ' Unlike 1094-B, Save here follows only the method check above, not the SetTaxForm
                ' result.
                cmdCompPrint.Enabled = taxForm = "0"
                If taxForm = "1" Then

                    MsgBox("No 1096 information for this Filing Method.", Microsoft.VisualBasic.MsgBoxStyle.Exclamation, "1096")
                    dgvRecipFormsNotReadyForFiling.DataSource = Nothing
                    dgvRecipFormsReadyForFiling.DataSource = Nothing

                End If

                lbFilingMethod.Visible = True
                cbGetEfile.Visible = True
                Exit Select
            ' 1095-B and 1095-C make no change when the method changes.
            Case SelectedIrsForm._1095B

            Case SelectedIrsForm._1095C

        End Select

    End Sub

    ''' <summary>
    ''' Maps the combo text to 0 for E-File, 1 for Paper and 2 for All. The checks run in order and
    ''' a later match overrides an earlier one, so text holding both "Paper" and "All" yields 2.
    ''' Text matching none of them, or blank after trimming, also yields 2, the starting value;
    ''' "E-File" alone gives 0.
    ''' </summary>
    Private Function GetFillingMethod() As Integer
        Dim whichform As Integer = 2

        'Check and display the appropriate panel below.  
        If cbGetEfile.Text.Contains("E-File") Then
            whichform = 0
        End If
        If cbGetEfile.Text.Contains("Paper") Then
            whichform = 1
        End If
        If cbGetEfile.Text.Contains("All") Then
            whichform = 2
        End If
        If cbGetEfile.Text.Trim = "" Then
            whichform = 2

        End If
        Return whichform

    End Function


    Private Sub dgvRecipFormsReadyForFiling_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvRecipFormsReadyForFiling.ColumnHeaderMouseClick
        ' Index and name are cleared first, so a click on an empty grid leaves no stale column for
        ' the next reload.
        ColIndex = -1
        ColName = String.Empty

        If dgvRecipFormsReadyForFiling.RowCount() = 0 Then Return
        dgvRecipFormsReadyForFiling.Rows(0).Selected = False
        ColIndex = e.ColumnIndex
        ' The column's Name, not its header text, is kept in ColName, which the method-change
        ' handler passes to the populate calls.
        ColName = dgvRecipFormsReadyForFiling.Columns(ColIndex).Name
    End Sub

    Private Sub dgvRecipFormsNotReadyForFiling_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dgvRecipFormsNotReadyForFiling.ColumnHeaderMouseClick
        ' Same pattern for the not-ready grid, keeping its clicked column in TopColIndex and
        ' TopColName, apart from the ready grid's fields.
        TopColIndex = -1
        TopColName = String.Empty

        If dgvRecipFormsNotReadyForFiling.RowCount() = 0 Then Return
        dgvRecipFormsNotReadyForFiling.Rows(0).Selected = False

        TopColIndex = e.ColumnIndex
        TopColName = dgvRecipFormsNotReadyForFiling.Columns(TopColIndex).Name
    End Sub
End Class
