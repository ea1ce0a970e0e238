Imports System.Reflection

''' <summary>Through DataList: a W-2, a W-2G and a W-2C entered, saved, reopened, refused and deleted; the W-3 of a filing method.</summary>
Public Class FormsCDataListTests

    ''' <summary>
    ''' Selects only the target row, then invokes the named private handler by reflection, with the
    ''' grid as sender and a cell event for column 1 of that row, so the handler runs as if the user
    ''' had clicked that row. A misspelt handler name makes GetMethod return Nothing, and the Invoke
    ''' call then throws.
    ''' </summary>
    Private Shared Sub Click(ByVal dl As DataList, ByVal handler As String, ByVal grid As DataGridView, ByVal row As Integer)
        grid.ClearSelection()
        grid.Rows(row).Selected = True
        GetType(DataList).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dl, {grid, New DataGridViewCellEventArgs(1, row)})
    End Sub

    ''' <summary>The data-entry window of a form type, its payer chosen.</summary>
    Private Shared Function Open(ByVal formType As IrsFormType) As DataList
        ' The window is shown before the payer is chosen. Each test adds one payer before calling
        ' this helper, and index 1 is the entry it relies on for that payer.
        Dim dl As New DataList(New MdiHostVm(), formType)
        dl.Show()
        dl.cboCompany.SelectedIndex = 1
        Return dl
    End Function

    Private Shared Function Count(ByVal db As TestDatabase, ByVal table As String) As Integer
        ' The table name is concatenated into the SQL, and only literal table names are passed
        ' here.
        Return CInt(db.Query("SELECT COUNT(*) AS n FROM " & table).Rows(0)("n"))
    End Function

    <Fact>
    Public Sub DataListEntersSavesReopensRefusesAndDeletesAW2()
        ' dialogs.Texts gathers the text of each message shown, so the asserts can check refusals
        ' without a user closing boxes.
        Using db As New TestDatabase(), dialogs As New Dialogs()
            FormsCTests.AddPayerAndRecipient(db, "111-22-3333", "Ann", "Adams")
            Dim dl = Open(IrsFormType._W2)
            ' Clicking the first not-ready row loads that recipient into the W-2 control, which
            ' the last-name check confirms.
            Click(dl, "dgvRecipFormsNotReadyForFiling_CellClick", dl.dgvRecipFormsNotReadyForFiling, 0)
            Dim uc = CType(dl.UcIrsFormW2, IrsFormw2Uc)
            Assert.Equal("Adams", uc.txtRecipientNameLast.Text)
            ' Refused: no amount.
            dl.btnSave.PerformClick()
            ' The refusal writes nothing to the table.
            Assert.Contains(dialogs.Texts, Function(t) t.Contains("Please enter at least one amount."))
            Assert.Equal(0, Count(db, "IrsFormDataW2"))

            ' Amounts are typed with thousands separators, as a user would enter them.
            uc.txtWages.Text = "52,000.50"
            uc.txtFedIncomeTWH.Text = "5,000.00"
            uc.txtOtherLine1.Text = "UNION"
            uc.txtOtherAmt1.Text = "1,000.00"
            dl.btnSave.PerformClick()
            ' A save that passes moves the recipient into the ready grid.
            Assert.Equal(1, dl.dgvRecipFormsReadyForFiling.Rows.Count)

            ' The control is cleared first, so the values checked next can only come from the
            ' saved row, not from leftover text.
            uc.ResetWithoutRecipient()
            Click(dl, "dgvRecipFormsReadyForFiling_CellClick", dl.dgvRecipFormsReadyForFiling, 0)
            Assert.Equal({"52,000.50", "5,000.00", "1,000.00"}, {uc.txtWages.Text, uc.txtFedIncomeTWH.Text, uc.txtOtherAmt1.Text})

            dl.cmdDelete.PerformClick()
            Assert.Equal(0, Count(db, "IrsFormDataW2"))
            ' The one message is the earlier refusal, so the delete itself showed no message.
            Assert.Equal(1, dialogs.Texts.Count)
            dl.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DataListEntersSavesReopensRefusesAndDeletesAW2G()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            FormsCTests.AddPayerAndRecipient(db, "222-33-4444", "Bo", "Baker")
            Dim dl = Open(IrsFormType._W2g)
            Click(dl, "dgvRecipFormsNotReadyForFiling_CellClick", dl.dgvRecipFormsNotReadyForFiling, 0)
            Dim uc = CType(dl.IrsFormW2GUc1, IrsFormW2GUc)
            Assert.Equal("Baker", uc.txtRecipientNameLast.Text)
            ' The state fields are filled before the refused save and checked again after
            ' reopening, so they survive both the refusal and the round trip.
            uc.txtStateName.Text = "NY"
            uc.txtStateId.Text = "NY-77"
            ' Refused: box 1 is blank.
            dl.btnSave.PerformClick()
            Assert.Contains(dialogs.Texts, Function(t) t.Contains("Box 1: please enter the reportable winnings."))

            uc.txtAmtReportWinnings.Text = "1,500.00"
            uc.dptDateWon.Text = "03/14/2019"
            ' The wager type is saved by index and comes back as the same index 6.
            uc.cboWagerType.SelectedIndex = 6
            dl.btnSave.PerformClick()
            Assert.Equal(1, dl.dgvRecipFormsReadyForFiling.Rows.Count)

            uc.ResetWithoutRecipient()
            Click(dl, "dgvRecipFormsReadyForFiling_CellClick", dl.dgvRecipFormsReadyForFiling, 0)
            Assert.Equal({"1,500.00", "03/14/2019", "NY", "NY-77"}, {uc.txtAmtReportWinnings.Text, uc.dptDateWon.Text, uc.txtStateName.Text, uc.txtStateId.Text})
            Assert.Equal(6, uc.cboWagerType.SelectedIndex)

            dl.cmdDelete.PerformClick()
            Assert.Equal(0, Count(db, "IrsFormDataW2G"))
            dl.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DataListCorrectsASavedW2WithAW2C()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            Dim ids = FormsCTests.AddPayerAndRecipient(db, "333-44-5555", "Cy", "Clark")
            ' The saved W-2 has wages 40000 and box 12a code D, which the W-2C picks up as its
            ' reported values for the software's tax year.
            FormsCTests.SaveW2(ids.Item2, "40000", "NY")
            Dim dl = Open(IrsFormType._W2c)
            Click(dl, "dgvRecipFormsNotReadyForFiling_CellClick", dl.dgvRecipFormsNotReadyForFiling, 0)
            Dim uc = CType(dl.IrsFormW2Cuc1, IrsFormW2CUc)
            Assert.Equal({"Clark", CStr(BaseVm.SoftwareTaxYear), "40,000.00", "D"}, {uc.txtRecipientNameLast.Text, uc.txtYearCorrected.Text, uc.txtWagesReported.Text, uc.txtReportedCodeA.Text})
            ' Refused: box e checked with neither box f nor box g.
            uc.chkIsCorrectedSsnName.Checked = True
            dl.btnSave.PerformClick()
            Assert.Contains(dialogs.Texts, Function(t) t.Contains("Box e is checked"))

            uc.txtPreviousName.Text = "Cy Clarke"
            uc.txtWagesCorrect.Text = "42,000.00"
            dl.btnSave.PerformClick()
            Assert.Equal(1, dl.dgvRecipFormsReadyForFiling.Rows.Count)

            uc.ResetWithoutRecipient()
            Click(dl, "dgvRecipFormsReadyForFiling_CellClick", dl.dgvRecipFormsReadyForFiling, 0)
            Assert.Equal({"40,000.00", "42,000.00", "Cy Clarke"}, {uc.txtWagesReported.Text, uc.txtWagesCorrect.Text, uc.txtPreviousName.Text})

            dl.cmdDelete.PerformClick()
            Assert.Equal(0, Count(db, "IrsFormDataW2c"))
            ' Deleting the correction leaves the W-2 it corrected in place.
            Assert.Equal(1, Count(db, "IrsFormDataW2"))
            dl.Close()
        End Using
    End Sub

    <Fact>
    Public Sub TheW3COfAW2CCorrectingBox1TotalsBox1Only()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            Dim ids = FormsCTests.AddPayerAndRecipient(db, "333-44-5555", "Cy", "Clark")
            ' The W-2 reports 50000 and the W-2C corrects it to 52000, so only the first box pair
            ' of the W-3C differs from zero.
            FormsCTests.SaveW2(ids.Item2, "50000", "NY")
            Dim w2c = Open(IrsFormType._W2c)
            Click(w2c, "dgvRecipFormsNotReadyForFiling_CellClick", w2c.dgvRecipFormsNotReadyForFiling, 0)
            CType(w2c.IrsFormW2Cuc1, IrsFormW2CUc).txtWagesCorrect.Text = "52,000.00"
            w2c.btnSave.PerformClick()
            w2c.Close()

            Dim dl = Open(IrsFormType._W3C)
            Dim uc = CType(dl.IrsFormW3Cuc1, IrsFormW3CUc)
            ' Each entry of Boxes names a Reported and a Correct text box. Single throws unless
            ' exactly one control matches each name, and the thirty values expected below imply
            ' fifteen boxes.
            Dim shown = IrsFormW3CVm.Boxes.SelectMany(Function(b) {"Reported", "Correct"}.Select(Function(k) uc.Controls.Find($"txt{b}{k}", True).Single().Text))
            Assert.Equal({"50,000.00", "52,000.00"}.Concat(Enumerable.Repeat("0.00", 28)), shown)
            ' Opening the W-3C shows no message.
            Assert.Empty(dialogs.Texts)
            dl.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DataListShowsTheW3TotalsOfAFilingMethodAndSavesItOnPaper()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            Dim ids = FormsCTests.AddPayerAndRecipient(db, "444-55-6666", "Di", "Dunn")
            ' Three W-2s total 3,300.75. After the next line the 300 one is e-filed, so the paper
            ' totals are 1000.25 + 2000.50 = 3,000.75 over 2 forms.
            FormsCTests.SaveW2(ids.Item2, "1000.25", "NY")
            FormsCTests.SaveW2(ids.Item2, "2000.50", "NY")
            FormsCTests.SaveW2(ids.Item2, "300", "NY")
            db.Execute("UPDATE IrsFormDataW2 SET IsEFile = 1 WHERE AmtWages = 300")
            Dim dl = Open(IrsFormType._W3)
            Dim uc = CType(dl.UcIrsFormW3, IrsFormw3Uc)
            Assert.Equal({"3,300.75", "3"}, {uc.txtWages.Text, uc.txtTotalNumber.Text})

            dl.cbGetEfile.SelectedIndex = 1
            ' Deferred compensation is 1,000.00: each paper W-2 carries code D with 500, while
            ' code C with 40 is left out. Box 941 is checked from the employer's "941 (Regular)".
            Assert.Equal({"3,000.75", "2", "1,000.00"}, {uc.txtWages.Text, uc.txtTotalNumber.Text, uc.txtDeferredCompensation.Text})
            Assert.True(uc.cbIs941.Checked)
            uc.txtControlNumber.Text = "W3-1"
            dl.btnSave.PerformClick()
            Assert.Equal("W3-1", db.Query("SELECT ControlNo FROM IrsFormDataW3").Rows(0)(0).ToString())

            ' Refused: the employer has no kind of employer.
            db.Execute("UPDATE BusinessEntity SET CompKindOfEmployer = NULL")
            ' Switching to another filing method and back reloads the W-3. The saved control
            ' number returns, but the employer's kind, now NULL, gets the save refused.
            dl.cbGetEfile.SelectedIndex = 2
            dl.cbGetEfile.SelectedIndex = 1
            Assert.Equal("W3-1", uc.txtControlNumber.Text)
            dl.btnSave.PerformClick()
            Assert.Contains(dialogs.Texts, Function(t) t.Contains("Box b: please check the kind of employer."))
            dl.Close()
        End Using
    End Sub
End Class
