Imports System.Reflection

''' <summary>Through DataList: a 1099-INT entered, saved, reopened and deleted on the data-entry window.</summary>
Public Class DataListFlowTests

    ''' <summary>
    ''' The private CellClick handler is called by reflection after the given row is made the only
    ''' selected one, as a real click would leave the grid; the event names column 1 of that row.
    ''' </summary>
    Private Shared Sub Click(ByVal dl As DataList, ByVal handler As String, ByVal grid As DataGridView, ByVal row As Integer)
        grid.ClearSelection()
        grid.Rows(row).Selected = True
        GetType(DataList).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dl, {grid, New DataGridViewCellEventArgs(1, row)})
    End Sub

    <Fact>
    Public Sub DataListEntersSavesReopensAndDeletesA1099Int()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            ' On the empty test database the payer becomes BusinessEntity 1 and the recipient 2,
            ' which the Filer and Recipient rows name. Tax ids are stored encrypted with
            ' DataEncryption.
            db.Execute("INSERT INTO BusinessEntity (TaxId, EntityName1, AddressCountryCode) VALUES ('" & DataEncryption.Encrypt("12-3456789") & "', 'Payer Inc', 'US');
                        INSERT INTO Filer (FilerEntityId) VALUES (1);
                        INSERT INTO BusinessEntity (TaxId, PersNameFirst, PersNameLast, AddressCountryCode, AddressCity, AddressStateOrProvince) VALUES ('" & DataEncryption.Encrypt("111-22-3333") & "', 'Ann', 'Adams', 'US', 'Albany', 'NY');
                        INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (1, 2);")
            Dim dl As New DataList(New MdiHostVm(), IrsFormType._1099int)
            dl.Show()
            ' Choosing the payer fills both lists: the recipient has no 1099-INT yet, so it
            ' appears only in the not-ready list.
            dl.cboCompany.SelectedIndex = 1
            Assert.Equal(1, dl.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.Equal(0, dl.dgvRecipFormsReadyForFiling.Rows.Count)

            Click(dl, "dgvRecipFormsNotReadyForFiling_CellClick", dl.dgvRecipFormsNotReadyForFiling, 0)
            Dim uc = CType(dl.IrsForm1099IntUc1, IrsForm1099IntUc)
            Assert.Equal("Adams", uc.txtRecipientNameLast.Text)
            ' Amounts are typed in different forms: "1,500.00" with a separator and "150" without
            ' decimals; after the reopen both come back with two decimals.
            uc.txtInterestIncome.Text = "1,500.00"
            uc.txtFederalIncome.Text = "150"
            dl.btnSave.PerformClick()
            Assert.Equal(0, dl.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.Equal(1, dl.dgvRecipFormsReadyForFiling.Rows.Count)
            Assert.Equal("Adams", dl.dgvRecipFormsReadyForFiling.Rows(0).Cells("RecipientLastName").Value)

            ' The form is cleared first, so the values checked after the reopen come from the
            ' saved row and not from what was left typed.
            uc.ResetWithoutRecipient()
            Click(dl, "dgvRecipFormsReadyForFiling_CellClick", dl.dgvRecipFormsReadyForFiling, 0)
            Assert.Equal("1,500.00", uc.txtInterestIncome.Text)
            Assert.Equal("150.00", uc.txtFederalIncome.Text)

            ' Delete asks nothing here (no message is recorded), removes the saved row and puts
            ' the recipient back in the not-ready list.
            dl.cmdDelete.PerformClick()
            Assert.Equal(0, db.Query("SELECT COUNT(*) AS n FROM IrsFormData1099Int").Rows(0)("n"))
            Assert.Equal(1, dl.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.Empty(dialogs.Texts)
            dl.Close()
        End Using
    End Sub
End Class
