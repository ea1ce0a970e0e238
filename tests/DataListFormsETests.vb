Imports System.Reflection

''' <summary>
''' Through DataList: each of the 13 forms entered for a recipient, refused once by its
''' validator, saved, reopened from the ready list and deleted on the data-entry window.
''' </summary>
Public Class DataListFormsETests

    ''' <summary>
    ''' Maps the view model name used in the theory data to the form type whose window is opened.
    ''' </summary>
    Private Shared ReadOnly FormTypes As New Dictionary(Of String, IrsFormType) From {
        {"IrsForm1098Vm", IrsFormType._1098}, {"IrsForm1098EVm", IrsFormType._1098e}, {"IrsForm1099AVm", IrsFormType._1099a},
        {"IrsForm1099CVm", IrsFormType._1099c}, {"IrsForm1099CapVm", IrsFormType._1099cap}, {"IrsForm1099OidVm", IrsFormType._1099oid},
        {"IrsForm1099QVm", IrsFormType._1099q}, {"IrsForm1099SVm", IrsFormType._1099s}, {"IrsForm1099SaVm", IrsFormType._1099sa},
        {"IrsForm3921Vm", IrsFormType._3921}, {"IrsForm3922Vm", IrsFormType._3922}, {"IrsForm5498EsaVm", IrsFormType._5498esa},
        {"IrsForm5498SaVm", IrsFormType._5498sa}}

    Private Shared Sub Click(ByVal dl As DataList, ByVal handler As String, ByVal grid As DataGridView, ByVal row As Integer)
        grid.ClearSelection()
        grid.Rows(row).Selected = True
        GetType(DataList).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dl, {grid, New DataGridViewCellEventArgs(1, row)})
    End Sub

    ''' <summary>Types a value into its box (a check box is checked or not).</summary>
    Private Shared Sub Enter(ByVal uc As IrsFormRecipientUc, ByVal column As String, ByVal value As Object)
        ' The box is found through the view model's box list by column; Single throws unless
        ' exactly one box has that column.
        Dim box = uc.BoxControl(uc.Vm.FormBoxes.Single(Function(b) b.Column = column))
        ' A check box takes the value as a Boolean, any other box as text.
        If TypeOf box Is CheckBox Then CType(box, CheckBox).Checked = CBool(value) Else box.Text = CStr(value)
    End Sub

    Private Shared Function Shown(ByVal uc As IrsFormRecipientUc, ByVal column As String) As Object
        Dim box = uc.BoxControl(uc.Vm.FormBoxes.Single(Function(b) b.Column = column))
        ' CObj makes both branches Object, so a check box yields a Boolean and other boxes their
        ' text, matching the sample values compared later.
        Return If(TypeOf box Is CheckBox, CObj(CType(box, CheckBox).Checked), box.Text)
    End Function

    ''' <summary>
    ''' Each data row gives the view model's name, a column, a value its validator refuses there,
    ''' and the key of the message expected for that refusal.
    ''' </summary>
    <Theory, MemberData(NameOf(FormsETests.Refusals), MemberType:=GetType(FormsETests))>
    Public Sub DataListEntersRefusesSavesReopensAndDeletesTheForm(ByVal name As String, ByVal column As String, ByVal refusedValue As Object, ByVal refused As String)
        Using db As New TestDatabase(), dialogs As New Dialogs()
            FormsETests.AddPayerAndRecipient(db)
            Dim dl As New DataList(New MdiHostVm(), FormTypes(name))
            dl.Show()
            dl.cboCompany.SelectedIndex = 1
            Click(dl, "dgvRecipFormsNotReadyForFiling_CellClick", dl.dgvRecipFormsNotReadyForFiling, 0)
            Dim uc = dl.tabIrsForm1099misc.Controls.OfType(Of IrsFormRecipientUc)().Single()
            Assert.Equal("Adams", uc.txtRecipientNameLast.Text)
            ' The recipient's tax id is shown readable in the form.
            Assert.Equal("12-3456789", uc.txtTaxpayerNo.Text)

            Dim values = FormsETests.Sample(name)
            For Each v In values
                Enter(uc, v.Key, v.Value)
            Next
            uc.txtAccountNumber.Text = "AC-7"
            ' Typed values count as unsaved changes before the first save.
            Assert.True(uc.Changes())
            Enter(uc, column, refusedValue)
            dl.btnSave.PerformClick()
            Assert.Equal(1, dialogs.Texts.Count)
            ' The expected text is the validator's message under the refusal key, worked on the
            ' form's current view model; the refused save leaves the ready list empty.
            Assert.Contains(FormsETests.ValidatorOf(name).Valid(uc.Vm)(refused), dialogs.Texts(0))
            Assert.Equal(0, dl.dgvRecipFormsReadyForFiling.Rows.Count)

            ' The sample value is put back in place of the refused one; the save that follows adds
            ' no message, so the count stays 1.
            Enter(uc, column, values(column))
            dl.btnSave.PerformClick()
            Assert.Equal(1, dialogs.Texts.Count)
            Assert.Equal(0, dl.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.Equal(1, dl.dgvRecipFormsReadyForFiling.Rows.Count)

            uc.ResetWithoutRecipient()
            Click(dl, "dgvRecipFormsReadyForFiling_CellClick", dl.dgvRecipFormsReadyForFiling, 0)
            Assert.Equal("AC-7", uc.txtAccountNumber.Text)
            For Each v In values
                Assert.Equal(v.Value, Shown(uc, v.Key))
            Next
            ' Values just loaded from the database do not count as changes.
            Assert.False(uc.Changes())

            dl.cmdDelete.PerformClick()
            ' The table to count comes from DataListVm.FormTable for the same form type.
            Assert.Equal(0L, CLng(db.Query("SELECT COUNT(*) AS n FROM " & DataListVm.FormTable(FormTypes(name))).Rows(0)("n")))
            Assert.Equal(1, dl.dgvRecipFormsNotReadyForFiling.Rows.Count)
            ' Delete asks nothing: the only message is still the refusal.
            Assert.Equal(1, dialogs.Texts.Count)
            dl.Close()
        End Using
    End Sub
    <Fact>
    Public Sub VoidOnASavedFormDeletesItOnceConfirmed()
        ' The first void prompt is answered No, the second Yes.
        Using db As New TestDatabase(), dialogs As New Dialogs(DialogResult.No, DialogResult.Yes)
            FormsETests.AddPayerAndRecipient(db)
            Dim vm As New IrsForm1099CVm(Nothing) With {.RecipientId = 1}
            ' The bang operator sets the view model's default indexed property under the key
            ' "AmtDebt".
            vm!AmtDebt = "700"
            vm.UpdateTaxData()
            Dim dl As New DataList(New MdiHostVm(), IrsFormType._1099c)
            dl.Show()
            dl.cboCompany.SelectedIndex = 1
            Click(dl, "dgvRecipFormsReadyForFiling_CellClick", dl.dgvRecipFormsReadyForFiling, 0)
            Dim uc = CType(dl.IrsForm1099Cuc1, IrsForm1099Cuc)
            Assert.Equal("700.00", uc.txtAmtDebt.Text)

            ' No keeps the form; Yes deletes it and the recipient goes back to the upper list.
            uc.chkIsVoid.Checked = True
            ' Answering No unchecks the box again and the saved form stays in the ready list.
            Assert.False(uc.chkIsVoid.Checked)
            Assert.Equal(1, dl.dgvRecipFormsReadyForFiling.Rows.Count)
            uc.chkIsVoid.Checked = True
            Assert.Equal(2, dialogs.Texts.Count)
            Assert.Contains("delete this 1099-C", dialogs.Texts(1))
            Assert.Equal(0L, CLng(db.Query("SELECT COUNT(*) AS n FROM IrsFormData1099C").Rows(0)("n")))
            Assert.Equal(0, dl.dgvRecipFormsReadyForFiling.Rows.Count)
            Assert.Equal(1, dl.dgvRecipFormsNotReadyForFiling.Rows.Count)
            ' After the form is deleted, the entry form and Save are both disabled.
            Assert.False(uc.Enabled)
            Assert.False(dl.btnSave.Enabled)
            dl.Close()
        End Using
    End Sub
End Class
