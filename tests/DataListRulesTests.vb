Imports System.Reflection

''' <summary>
''' [Entry]: DataList's own rules, on the window the Tax Forms menu of the started program opens: the
''' unsaved-changes guard, New copying the selected recipient, the filing method of a transmittal,
''' Print opening the print window.
''' </summary>
Public Class DataListRulesTests

    ''' <summary>The data-entry window the menu item opens, its payer chosen.</summary>
    Friend Shared Function OpenFromMenu(ByVal started As StartedHost, ByVal item As ToolStripMenuItem) As DataList
        item.PerformClick()
        Dim dl = started.Host.MdiChildren.OfType(Of DataList)().Single()
        dl.cboCompany.SelectedIndex = 1
        Return dl
    End Function

    ''' <summary>A click on a row as Mono raises it: CellClick comes before the row is selected.</summary>
    Friend Shared Sub Click(ByVal dl As DataList, ByVal grid As DataGridView, ByVal row As Integer)
        Dim handler = If(grid Is dl.dgvRecipFormsReadyForFiling, "dgvRecipFormsReadyForFiling_CellClick", "dgvRecipFormsNotReadyForFiling_CellClick")
        GetType(DataList).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dl, {grid, New DataGridViewCellEventArgs(1, row)})
    End Sub

    <Fact>
    Public Sub LeavingAChangedFormAsksFirstYesGoesBackToItNoLeaves()
        Using db As New TestDatabase()
            FormsATests.AddPayerAndRecipient(db)
            db.Execute("INSERT INTO BusinessEntity (PersNameFirst, PersNameLast, AddressCountryCode) VALUES ('Bob', 'Baker', 'US');
                        INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (1, last_insert_rowid());")
            Using started As New StartedHost(db), dialogs As New Dialogs(DialogResult.Yes, DialogResult.Yes, DialogResult.No)
                Dim dl = OpenFromMenu(started, started.Host.mnu1099Int)
                Dim uc = CType(dl.IrsForm1099IntUc1, IrsForm1099IntUc)
                Dim rows = dl.dgvRecipFormsNotReadyForFiling.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("colRecipFrmNotReadyLname").Value)).ToList()
                Click(dl, dl.dgvRecipFormsNotReadyForFiling, rows.IndexOf("Adams"))
                uc.txtInterestIncome.Text = "100"
                Click(dl, dl.dgvRecipFormsNotReadyForFiling, rows.IndexOf("Baker"))
                Assert.Equal({"Adams", "100"}, {uc.txtRecipientNameLast.Text, uc.txtInterestIncome.Text})
                dl.Close()
                Assert.False(dl.IsDisposed)
                dl.Close()
                Assert.True(dl.IsDisposed)
                Assert.Equal(3, dialogs.Texts.Count)
                Assert.All(dialogs.Texts, Sub(t) Assert.Contains("has been changed but not saved", t))
                Assert.Equal(0L, db.Query("SELECT COUNT(*) AS n FROM IrsFormData1099Int").Rows(0)("n"))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub NewOnASavedFormAsksAndYesStartsAnotherFormForTheSameRecipient()
        Using db As New TestDatabase()
            FormsATests.AddPayerAndRecipient(db)
            Using started As New StartedHost(db), dialogs As New Dialogs(DialogResult.Yes)
                Dim dl = OpenFromMenu(started, started.Host.mnu1099Int)
                Dim uc = CType(dl.IrsForm1099IntUc1, IrsForm1099IntUc)
                Click(dl, dl.dgvRecipFormsNotReadyForFiling, 0)
                uc.txtInterestIncome.Text = "1,500.00"
                dl.btnSave.PerformClick()
                Click(dl, dl.dgvRecipFormsReadyForFiling, 0)
                dl.cmdNew.PerformClick()
                Assert.Contains("A recipient is selected in the list of 1099-INT forms", dialogs.Texts.Single())
                Assert.Equal({"Adams", ""}, {uc.txtRecipientNameLast.Text, uc.txtInterestIncome.Text})
                uc.txtInterestIncome.Text = "300"
                dl.btnSave.PerformClick()
                Assert.Equal(2, dl.dgvRecipFormsReadyForFiling.Rows.Count)
                Assert.Equal({"01|1500", "02|300"}, db.Query("SELECT ClientId || '|' || InterestIncome FROM IrsFormData1099Int ORDER BY ClientId").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
                dl.Close()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub TheFilingMethodOfA1096DecidesItsTotalsAndWhetherItIsSavedAndPrinted()
        Using db As New TestDatabase()
            Dim ids = FormsATests.AddPayerAndRecipient(db)
            Using started As New StartedHost(db), dialogs As New Dialogs()
                Dim div As New IrsForm1099DivVm(Nothing) With {.RecipientId = ids.Item2, .TotalDividends = "800", .FederalTax = "80"}
                div.UpdateTaxData()
                Dim dl = OpenFromMenu(started, started.Host.mnu1096)
                Dim uc = CType(dl.IrsForm1096Uc1, IrsForm1096Uc)
                Assert.True(dl.cbGetEfile.Visible)
                Assert.False(dl.cmdCompPrint.Enabled)
                ' A form type with totals turns the method to All.
                uc.IrsFormData1099Div.Checked = True
                Assert.Equal({"1", "All"}, {uc.txtTotalForm.Text, dl.cbGetEfile.Text})
                Assert.True(dl.cmdCompPrint.Enabled)

                dl.cbGetEfile.SelectedIndex = 2
                Assert.Equal("1096: No 1096 information for this Filing Method.", dialogs.Texts.Single())
                Assert.False(dl.cmdCompPrint.Enabled OrElse dl.btnSave.Enabled)
                Assert.True(uc.txtPersonName.ReadOnly)

                dl.cbGetEfile.SelectedIndex = 1
                Assert.Equal("800.00", uc.txtTotalAmout.Text)
                Assert.True(dl.cmdCompPrint.Enabled AndAlso dl.btnSave.Enabled)
                Assert.False(uc.txtPersonName.ReadOnly)
                dl.Close()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PrintClosesTheWindowAndOpensThePrintWindowOnceForItsPayerAndForm()
        Using db As New TestDatabase()
            Dim ids = FormsATests.AddPayerAndRecipient(db)
            Using started As New StartedHost(db), dialogs As New Dialogs()
                Dim int As New IrsForm1099IntVm(Nothing) With {.RecipientId = ids.Item2, .InterestIncome = "500"}
                int.UpdateTaxData()
                Dim dl = OpenFromMenu(started, started.Host.mnu1099Int)
                Click(dl, dl.dgvRecipFormsReadyForFiling, 0)
                dl.cmdCompPrint.PerformClick()
                Assert.True(dl.IsDisposed)
                Dim print = started.Host.MdiChildren.OfType(Of TaxPrint)().Single()
                Assert.Equal({"Payer Inc", "1099-INT"}, {print.cboPayer.Text, print.cboTaxForm.Text})
                ' Loaded once: its sort choices are not there twice.
                Assert.Equal(print.cboSort.Items.Cast(Of Object)().Distinct().Count(), print.cboSort.Items.Count)
                print.Close()
            End Using
        End Using
    End Sub
End Class
