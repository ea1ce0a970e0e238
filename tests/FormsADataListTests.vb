Imports System.Reflection

''' <summary>
''' Through DataList: a 1098-T, 1099-B, 1099-DIV and 1099-G refused, entered, saved,
''' reopened and deleted on the data-entry window; the 1096's totals by form type and filing method, saved.
''' </summary>
Public Class FormsADataListTests

    ''' <summary>
    ''' Selects only the given row, then calls the named private handler by reflection with column 1
    ''' of that row, reaching the handler as a user's click would; if the name matches no non-public
    ''' instance method of DataList, GetMethod returns Nothing and Invoke throws.
    ''' </summary>
    Private Shared Sub Click(ByVal dl As DataList, ByVal handler As String, ByVal grid As DataGridView, ByVal row As Integer)
        grid.ClearSelection()
        grid.Rows(row).Selected = True
        GetType(DataList).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dl, {grid, New DataGridViewCellEventArgs(1, row)})
    End Sub

    ''' <summary>The window of formType on a database as the program's update leaves it, with the payer chosen.</summary>
    Private Shared Function Open(ByVal db As TestDatabase, ByVal formType As IrsFormType) As DataList
        ' Update runs first so that the tables match what the program's update leaves; the tests
        ' then expect the payer added by AddPayerAndRecipient, so index 1 of cboCompany must be
        ' that payer.
        Call New DbUpdateVm().Update()
        FormsATests.AddPayerAndRecipient(db)
        Dim dl As New DataList(New MdiHostVm(), formType)
        dl.Show()
        dl.cboCompany.SelectedIndex = 1
        Return dl
    End Function

    ''' <summary>
    ''' The recipient is picked; refuse fills a box its validator refuses (saving shows refusal and
    ''' saves nothing); fill enters the form, which is saved, reopened from the ready list (check),
    ''' and deleted.
    ''' </summary>
    Private Shared Sub EnterSaveReopenDelete(Of TUc)(ByVal formType As IrsFormType, ByVal table As String, ByVal control As Func(Of DataList, TUc),
                                                   ByVal refuse As Action(Of TUc), ByVal refusal As String,
                                                   ByVal fill As Action(Of TUc), ByVal check As Action(Of TUc))
        ' A Dialogs with no answers cancels every modal box it finds and records its text, so a
        ' refusal box neither blocks the save nor goes unseen.
        Using db As New TestDatabase(), dialogs As New Dialogs()
            Dim dl = Open(db, formType)
            ' count reads the table again on each call, so it shows the effect of each save or
            ' delete at once.
            Dim count = Function() CLng(db.Query("SELECT COUNT(*) AS n FROM " & table).Rows(0)("n"))
            ' Clicking the first not-ready row loads that recipient into the form control, and the
            ' last-name check confirms that the added recipient was picked.
            Click(dl, "dgvRecipFormsNotReadyForFiling_CellClick", dl.dgvRecipFormsNotReadyForFiling, 0)
            Dim uc = control(dl)
            ' CObj makes these member calls late bound, because TUc has no constraint that
            ' declares them.
            Assert.Equal("Adams", CObj(uc).txtRecipientNameLast.Text)

            refuse(uc)
            dl.btnSave.PerformClick()
            ' A refused save writes no row and shows a box whose text contains refusal.
            Assert.Equal(0L, count())
            Assert.Contains(dialogs.Texts, Function(t) t.Contains(refusal))

            fill(uc)
            dl.btnSave.PerformClick()
            ' A valid save adds one row and moves the recipient from the not-ready grid to the
            ' ready grid.
            Assert.Equal(1L, count())
            Assert.Equal(0, dl.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.Equal(1, dl.dgvRecipFormsReadyForFiling.Rows.Count)

            ' The control is cleared first, so the values that check sees must come back from the
            ' saved row and not from what fill left behind.
            CObj(uc).ResetWithoutRecipient()
            Click(dl, "dgvRecipFormsReadyForFiling_CellClick", dl.dgvRecipFormsReadyForFiling, 0)
            Assert.Equal("Adams", CObj(uc).txtRecipientNameLast.Text)
            check(uc)

            ' Deleting removes the row and returns the recipient to the not-ready grid; Texts must
            ' still hold only the refusal box, so neither the valid save nor the delete may show a
            ' box.
            dl.cmdDelete.PerformClick()
            Assert.Equal(0L, count())
            Assert.Equal(1, dl.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.Single(dialogs.Texts)
            dl.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DataListRefusesEntersSavesReopensAndDeletesA1098T()
        ' Emptying the scholarships box leaves no amount at all, which is refused; a received
        ' amount and half-time then make a valid form, which reopens with the amount formatted
        ' with a thousands separator and the payer's federal number.
        EnterSaveReopenDelete(IrsFormType._1098t, "IrsFormData1098T", Function(dl) CType(dl.IrsForm1098Tuc1, IrsForm1098Tuc),
            Sub(uc) uc.txtScholarships.Text = "", "Please enter at least one amount.",
            Sub(uc)
                uc.txtQualifiledReceived.Text = "4,500.00"
                uc.chkHalfTime.Checked = True
            End Sub,
            Sub(uc)
                Assert.Equal("4,500.00", uc.txtQualifiledReceived.Text)
                Assert.True(uc.chkHalfTime.Checked)
                Assert.Equal("12-3456789", uc.txtFederalNum.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DataListRefusesEntersSavesReopensAndDeletesA1099B()
        EnterSaveReopenDelete(IrsFormType._1099b, "IrsFormData1099b", Function(dl) CType(dl.IrsForm1099Buc1, IrsForm1099Buc),
            Sub(uc)
                ' A sold date that cannot exist is refused with the Box 1c message; fill picks
                ' index 2 of cbb8949, which reads back as B, and the amounts read back with two
                ' decimals and a thousands separator.
                uc.txtAmtProceeds.Text = "2000"
                uc.txtDateSold.Text = "13/45/2019"
            End Sub, "Invalid date format in Box 1c.",
            Sub(uc)
                uc.cbb8949.SelectedIndex = 2
                uc.txtPropertyDescription.Text = "100 sh XYZ"
                uc.txtDateAcquired.Text = "03/15/2018"
                uc.txtDateSold.Text = "06/01/2019"
                uc.txtAmtCost.Text = "1,500.00"
                uc.chkIsLongTerm.Checked = True
            End Sub,
            Sub(uc)
                Assert.Equal({"B", "100 sh XYZ", "03/15/2018", "06/01/2019", "2,000.00", "1,500.00"},
                             {uc.cbb8949.Text, uc.txtPropertyDescription.Text, uc.txtDateAcquired.Text, uc.txtDateSold.Text, uc.txtAmtProceeds.Text, uc.txtAmtCost.Text})
                Assert.True(uc.chkIsLongTerm.Checked)
                Assert.Equal("12-3456789", uc.txtFederalNum.Text)
                Assert.Equal("111-22-3333", uc.txtTaxpayerNo.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DataListRefusesEntersSavesReopensAndDeletesA1099Div()
        EnterSaveReopenDelete(IrsFormType._1099div, "IrsFormData1099Div", Function(dl) CType(dl.IrsForm1099DivUc1, IrsForm1099DivUc),
            Sub(uc)
                ' A withheld state tax with no state is refused; fill clears the withheld amount
                ' and adds no state, so the saved form has no state tax.
                uc.txtAmtTotalDividends.Text = "800"
                uc.txtStateTaxWithheld1.Text = "5"
                uc.txtState1.Text = ""
            End Sub, "Please enter the state of the state tax withheld.",
            Sub(uc)
                uc.txtStateTaxWithheld1.Text = ""
                uc.txtSection199A.Text = "5"
                uc.chkIsFatcaFilingRequirement.Checked = True
            End Sub,
            Sub(uc)
                Assert.Equal({"800.00", "5.00"}, {uc.txtAmtTotalDividends.Text, uc.txtSection199A.Text})
                Assert.True(uc.chkIsFatcaFilingRequirement.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub DataListRefusesEntersSavesReopensAndDeletesA1099G()
        EnterSaveReopenDelete(IrsFormType._1099g, "IrsFormData1099G", Function(dl) CType(dl.IrsForm1099Guc1, IrsForm1099GUc),
            Sub(uc)
                ' A two-digit year is refused, with a message that names Box 3; a four-digit year
                ' is accepted and reads back as entered.
                uc.txtAmtUnemployment.Text = "1000"
                uc.txtBox2TaxYear.Text = "18"
            End Sub, "The year in Box 3 is incorrect.",
            Sub(uc)
                uc.txtBox2TaxYear.Text = "2018"
                uc.txtAmtStateRefunds.Text = "140"
                uc.chkIsTradeIncome.Checked = True
            End Sub,
            Sub(uc)
                Assert.Equal({"1,000.00", "140.00", "2018"}, {uc.txtAmtUnemployment.Text, uc.txtAmtStateRefunds.Text, uc.txtBox2TaxYear.Text})
                Assert.True(uc.chkIsTradeIncome.Checked)
                Assert.Equal({"12-3456789", "111-22-3333"}, {uc.txtFederalNum.Text, uc.txtTaxpayerNo.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub DataList1096ShowsTheTotalsOfAFormTypeAndFilingMethodAndSavesThem()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            Call New DbUpdateVm().Update()
            Dim ids = FormsATests.AddPayerAndRecipient(db)
            ' One 1099-DIV of 800 with 80 federal tax is saved through its view model, so the 1096
            ' has forms to total for that type only.
            Dim div As New IrsForm1099DivVm(Nothing) With {.RecipientId = ids.Item2, .TotalDividends = "800", .FederalTax = "80"}
            div.UpdateTaxData()
            Dim dl As New DataList(New MdiHostVm(), IrsFormType._1096)
            dl.Show()
            dl.cboCompany.SelectedIndex = 1
            Dim uc = CType(dl.IrsForm1096Uc1, IrsForm1096Uc)
            Assert.Equal("Payer Inc", uc.txtFilerEntityName1.Text)
            Assert.Empty(dialogs.Texts)

            ' Checking a type that has no forms shows a message and unchecks the box again.
            uc.IrsFormData1099G.Checked = True
            Assert.False(uc.IrsFormData1099G.Checked)
            Assert.Equal("1096: No 1096 information for this form type.", dialogs.Texts.Last())

            uc.IrsFormData1099Div.Checked = True
            ' The totals are one form, 80.00 withheld and 800.00 reported, under filing method
            ' All; index 2 of cbGetEfile finds no forms and clears the count, while index 1 brings
            ' the one form back.
            Assert.Equal({"1", "80.00", "800.00", "1099-DIV", "All"}, {uc.txtTotalForm.Text, uc.txtFederal.Text, uc.txtTotalAmout.Text, uc.GetFormName, dl.cbGetEfile.Text})
            dl.cbGetEfile.SelectedIndex = 2
            Assert.Equal("1096: No 1096 information for this Filing Method.", dialogs.Texts.Last())
            Assert.Equal("", uc.txtTotalForm.Text)

            dl.cbGetEfile.SelectedIndex = 1
            Assert.Equal("1", uc.txtTotalForm.Text)
            Assert.False(uc.txtPersonName.ReadOnly)
            uc.txtPersonName.Text = "Pat Payer"
            ' Saving stores the totals without formatting, FILING as P, the 1099-DIV flag as True
            ' and the contact name on payer entity 1; the two texts counted are the two messages
            ' above, so the save itself shows no box.
            dl.btnSave.PerformClick()
            Dim saved = db.Query("SELECT TotalFormCount, TotalReportedAmount, FederalTaxWithheld, FILING, IsFiled1099Div FROM IrsFormData1096")
            Assert.Equal({"1", "800", "80", "P", "True"}, saved.Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())
            Assert.Equal("Pat Payer", db.Query("SELECT CompContactName FROM BusinessEntity WHERE Id = 1").Rows(0)(0))
            Assert.Equal(2, dialogs.Texts.Count)
            dl.Close()
        End Using
    End Sub
End Class
