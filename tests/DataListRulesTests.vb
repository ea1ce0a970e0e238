Imports System.Reflection

''' <summary>
''' [Entry]: DataList's own rules, on the window the Tax Forms menu of the started program opens: the
''' unsaved-changes guard, New copying the selected recipient, the filing method of a transmittal,
''' Print opening the print window.
''' </summary>
Public Class DataListRulesTests

    ''' <summary>The data-entry window the menu item opens, its payer chosen.</summary>
    Friend Shared Function OpenFromMenu(ByVal started As StartedHost, ByVal item As ToolStripMenuItem) As DataList
        ' The menu item opens DataList as an MDI child of the host; Single fails unless exactly
        ' one such window is open.
        item.PerformClick()
        Dim dl = started.Host.MdiChildren.OfType(Of DataList)().Single()
        dl.cboCompany.SelectedIndex = 1
        Return dl
    End Function

    ''' <summary>A click on a row as Mono raises it: CellClick comes before the row is selected.</summary>
    Friend Shared Sub Click(ByVal dl As DataList, ByVal grid As DataGridView, ByVal row As Integer)
        ' Unlike the helpers in the other test files, the grid's selection is left as it is, so
        ' the handler runs before any row is selected; the handler is chosen by which grid was
        ' passed.
        Dim handler = If(grid Is dl.dgvRecipFormsReadyForFiling, "dgvRecipFormsReadyForFiling_CellClick", "dgvRecipFormsNotReadyForFiling_CellClick")
        GetType(DataList).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dl, {grid, New DataGridViewCellEventArgs(1, row)})
    End Sub

    <Fact>
    Public Sub LeavingAChangedFormAsksFirstYesGoesBackToItNoLeaves()
        Using db As New TestDatabase()
            FormsATests.AddPayerAndRecipient(db)
            ' A second recipient for Filer 1; last_insert_rowid gives the id of the BusinessEntity
            ' row just inserted.
            db.Execute("INSERT INTO BusinessEntity (PersNameFirst, PersNameLast, AddressCountryCode) VALUES ('Bob', 'Baker', 'US');
                        INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (1, last_insert_rowid());")
            ' Three answers in turn: Yes when clicking away from Adams's changed form, Yes on the
            ' first Close, No on the second.
            Using started As New StartedHost(db), dialogs As New Dialogs(DialogResult.Yes, DialogResult.Yes, DialogResult.No)
                Dim dl = OpenFromMenu(started, started.Host.mnu1099Int)
                Dim uc = CType(dl.IrsForm1099IntUc1, IrsForm1099IntUc)
                ' Row positions are not assumed: each recipient's row is looked up by last name.
                Dim rows = dl.dgvRecipFormsNotReadyForFiling.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("colRecipFrmNotReadyLname").Value)).ToList()
                Click(dl, dl.dgvRecipFormsNotReadyForFiling, rows.IndexOf("Adams"))
                uc.txtInterestIncome.Text = "100"
                Click(dl, dl.dgvRecipFormsNotReadyForFiling, rows.IndexOf("Baker"))
                ' Yes kept Adams's form open with the typed 100, and Baker's form was not loaded.
                Assert.Equal({"Adams", "100"}, {uc.txtRecipientNameLast.Text, uc.txtInterestIncome.Text})
                dl.Close()
                ' Yes on the first Close keeps the window open.
                Assert.False(dl.IsDisposed)
                dl.Close()
                Assert.True(dl.IsDisposed)
                Assert.Equal(3, dialogs.Texts.Count)
                Assert.All(dialogs.Texts, Sub(t) Assert.Contains("has been changed but not saved", t))
                ' No save took place: leaving with No drops the typed amount.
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
                ' The New prompt is the only message, and Yes answers it.
                Assert.Contains("A recipient is selected in the list of 1099-INT forms", dialogs.Texts.Single())
                ' New keeps the recipient and clears the amounts for a second form.
                Assert.Equal({"Adams", ""}, {uc.txtRecipientNameLast.Text, uc.txtInterestIncome.Text})
                uc.txtInterestIncome.Text = "300"
                dl.btnSave.PerformClick()
                Assert.Equal(2, dl.dgvRecipFormsReadyForFiling.Rows.Count)
                ' The two forms of one recipient get ClientId 01 and 02; "1,500.00" is stored as
                ' 1500.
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
                ' A 1099-DIV with 800 of dividends and 80 of federal tax, saved through the view
                ' model.
                Dim div As New IrsForm1099DivVm(Nothing) With {.RecipientId = ids.Item2, .TotalDividends = "800", .FederalTax = "80"}
                div.UpdateTaxData()
                Dim dl = OpenFromMenu(started, started.Host.mnu1096)
                Dim uc = CType(dl.IrsForm1096Uc1, IrsForm1096Uc)
                Assert.True(dl.cbGetEfile.Visible)
                ' Print stays disabled until a form type is checked on the 1096.
                Assert.False(dl.cmdCompPrint.Enabled)
                ' A form type with totals turns the method to All.
                uc.IrsFormData1099Div.Checked = True
                Assert.Equal({"1", "All"}, {uc.txtTotalForm.Text, dl.cbGetEfile.Text})
                Assert.True(dl.cmdCompPrint.Enabled)

                ' The filing method at index 2 has none of the payer's forms, so the window shows
                ' one message and turns off Print and Save.
                dl.cbGetEfile.SelectedIndex = 2
                Assert.Equal("1096: No 1096 information for this Filing Method.", dialogs.Texts.Single())
                Assert.False(dl.cmdCompPrint.Enabled OrElse dl.btnSave.Enabled)
                ' With no totals the person name cannot be typed.
                Assert.True(uc.txtPersonName.ReadOnly)

                dl.cbGetEfile.SelectedIndex = 1
                ' The total amount is the dividends, 800, shown as "800.00"; the 80 of federal tax
                ' is not added in.
                Assert.Equal("800.00", uc.txtTotalAmout.Text)
                Assert.True(dl.cmdCompPrint.Enabled AndAlso dl.btnSave.Enabled)
                Assert.False(uc.txtPersonName.ReadOnly)
                dl.Close()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub A1094BWithTotalsIsSavedWithItsSaveButton()
        Using db As New TestDatabase()
            Dim ids = FormsDTests.AddPayerAndRecipient(db, "111-22-3333", "Ann", "Adams")
            Using started As New StartedHost(db), dialogs As New Dialogs()
                ' One 1095-B with origin A gives the 1094-B a total form count of 1.
                Dim b95 As New IrsForm1095BVm(Nothing) With {.RecipientId = ids.Item2, .OriginCoverage = "A"}
                b95.UpdateTaxData()
                Dim dl = OpenFromMenu(started, started.Host.mnu1094B)
                Dim uc = CType(dl.IrsForm1094Bvb1, IrsForm1094Bvb)
                uc.txtContactName.Text = "Cy Clark"
                dl.btnSave.PerformClick()
                ' The paper filing row holds count 1, and the contact name is saved on the payer's
                ' BusinessEntity row.
                Assert.Equal("1|Cy Clark", db.Query("SELECT b.TotalFormCount || '|' || e.CompContactName FROM IrsFormData1094B b INNER JOIN Filer f ON f.Id = b.FilerId INNER JOIN BusinessEntity e ON e.Id = f.FilerEntityId WHERE b.FILING = 'P'").Rows(0)(0))
                Assert.Empty(dialogs.Texts)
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
                ' Print closes and disposes the data-entry window before opening the print window.
                Assert.True(dl.IsDisposed)
                Dim print = started.Host.MdiChildren.OfType(Of TaxPrint)().Single()
                ' The print window opens with the payer and form type of the data-entry window
                ' already chosen.
                Assert.Equal({"Payer Inc", "1099-INT"}, {print.cboPayer.Text, print.cboTaxForm.Text})
                ' Loaded once: its sort choices are not there twice.
                Assert.Equal(print.cboSort.Items.Cast(Of Object)().Distinct().Count(), print.cboSort.Items.Count)
                print.Close()
            End Using
        End Using
    End Sub

    ''' <summary>Types text into a box as the keyboard does: Enter, then KeyDown, KeyPress (a handled key is not entered) and KeyUp a key.</summary>
    Private Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        ' The protected On methods of Control are raised by reflection, so the box's own key
        ' handlers run as they would for real keys.
        Dim raise = Sub(name As String, args As EventArgs) GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {args})
        raise("OnEnter", EventArgs.Empty)
        For Each ch In text
            ' "/" is sent as Keys.OemQuestion; any other character is cast from its code, which
            ' matches Keys for digits and capital letters, e.g. "0" (48) is D0, "N" (78) is N, and
            ' backspace (8) is Back.
            Dim key = If(ch = "/"c, Keys.OemQuestion, CType(AscW(ch), Keys))
            raise("OnKeyDown", New KeyEventArgs(key))
            Dim press As New KeyPressEventArgs(ch)
            raise("OnKeyPress", press)
            ' A key the handlers marked handled is not entered, as a real text box would drop it.
            If press.Handled Then
            ElseIf ch = ControlChars.Back Then
                ' Backspace removes the last character; the box must not be empty when it comes.
                box.Text = box.Text.Remove(box.Text.Length - 1)
            Else
                box.AppendText(ch)
            End If
            raise("OnKeyUp", New KeyEventArgs(key))
        Next
    End Sub

    ''' <summary>A new 1099-R is saved on the database as the first start's update leaves it (its rebuilt table gives IsPrinted and IsEFile no default).</summary>
    <Fact>
    Public Sub ANew1099RIsSavedNotPrintedAndNotEfiledOnTheUpdatedDatabase()
        Using db As New TestDatabase()
            FormsATests.AddPayerAndRecipient(db)
            Using started As New StartedHost(db), dialogs As New Dialogs()
                Dim dl = OpenFromMenu(started, started.Host.mnu1099R)
                Dim uc = CType(dl.IrsForm1099Ruc1, IrsForm1099Ruc)
                Click(dl, dl.dgvRecipFormsNotReadyForFiling, 0)
                uc.txtAmtGrossDistribution.Text = "5000"
                uc.txtDistributionCode.Text = "7"
                uc.dtpPaymentDate.Text = "06/15/2019"
                ' "NJ", a backspace, then "Y" must leave "NY", so both letters and the backspace
                ' get through the state box's key handling.
                Type(uc.txtState1, "NJ" & ControlChars.Back & "Y")
                Assert.Equal("NY", uc.txtState1.Text)
                dl.btnSave.PerformClick()
                Assert.Empty(dialogs.Texts)
                ' In SQLite a NULL in either flag makes the whole concatenation NULL, so
                ' "5000|0|0" shows both flags were stored as 0.
                Assert.Equal("5000|0|0", db.Query("SELECT AmtGrossDistribution || '|' || IsPrinted || '|' || IsEFile FROM IrsFormData1099R").Rows(0)(0))
                dl.Close()
            End Using
        End Using
    End Sub

    ''' <summary>The 1099-B's date acquired (box 1b) takes typed digits and slashes as box 1c does.</summary>
    <Fact>
    Public Sub TheDateAcquiredOfA1099BIsTypedAndSaved()
        Using db As New TestDatabase()
            FormsATests.AddPayerAndRecipient(db)
            Using started As New StartedHost(db), dialogs As New Dialogs()
                Dim dl = OpenFromMenu(started, started.Host.mnu1099B)
                Dim uc = CType(dl.IrsForm1099Buc1, IrsForm1099Buc)
                Click(dl, dl.dgvRecipFormsNotReadyForFiling, 0)
                uc.txtAmtProceeds.Text = "2000"
                ' The slashes go through as OemQuestion key presses.
                Type(uc.txtDateAcquired, "06/10/2019")
                Assert.Equal("06/10/2019", uc.txtDateAcquired.Text)
                dl.btnSave.PerformClick()
                Assert.Empty(dialogs.Texts)
                ' The typed date reached the saved row's DateAcquired.
                Assert.Equal(1L, db.Query("SELECT COUNT(*) FROM IrsFormData1099b WHERE DateAcquired IS NOT NULL").Rows(0)(0))
                dl.Close()
            End Using
        End Using
    End Sub

    ''' <summary>A 5498's RMD date (box 12a) in the year after the tax year is saved.</summary>
    <Fact>
    Public Sub A5498WithAnRmdDateInTheNextYearIsSaved()
        Using db As New TestDatabase()
            FormsATests.AddPayerAndRecipient(db)
            Using started As New StartedHost(db), dialogs As New Dialogs()
                Dim dl = OpenFromMenu(started, started.Host.mnu5498)
                Dim uc = CType(dl.IrsForm5498Uc1, IrsForm5498Uc)
                Click(dl, dl.dgvRecipFormsNotReadyForFiling, 0)
                uc.txtAmtIraContributions.Text = "6000"
                uc.chkIsRMD.Checked = True
                ' The RMD date is in 2020, the year after the payment year 2019 used in the other
                ' entry tests here.
                uc.dptDateRMD.Text = "04/01/2020"
                dl.btnSave.PerformClick()
                Assert.Empty(dialogs.Texts)
                Assert.Equal(1L, db.Query("SELECT COUNT(*) FROM IrsFormData5498").Rows(0)(0))
                dl.Close()
            End Using
        End Using
    End Sub

    ''' <summary>A saved form reopened, changed and saved again stays selected: Delete then deletes it.</summary>
    <Fact>
    Public Sub DeleteAfterSaveDeletesTheSavedForm()
        Using db As New TestDatabase()
            Dim ids = FormsATests.AddPayerAndRecipient(db)
            Using started As New StartedHost(db), dialogs As New Dialogs()
                Dim int As New IrsForm1099IntVm(Nothing) With {.RecipientId = ids.Item2, .InterestIncome = "500"}
                int.UpdateTaxData()
                Dim dl = OpenFromMenu(started, started.Host.mnu1099Int)
                Dim uc = CType(dl.IrsForm1099IntUc1, IrsForm1099IntUc)
                Click(dl, dl.dgvRecipFormsReadyForFiling, 0)
                uc.txtInterestIncome.Text = "600"
                ' After saving a reopened, changed form, it stays selected, so Delete removes it
                ' without asking.
                dl.btnSave.PerformClick()
                dl.cmdDelete.PerformClick()
                Assert.Empty(dialogs.Texts)
                Assert.Equal(0L, db.Query("SELECT COUNT(*) FROM IrsFormData1099Int").Rows(0)(0))
                ' With its only form deleted, the recipient is back in the not-ready list.
                Assert.Equal(1, dl.dgvRecipFormsNotReadyForFiling.Rows.Count)
                dl.Close()
            End Using
        End Using
    End Sub
End Class
