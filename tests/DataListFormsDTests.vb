Imports System.Reflection

''' <summary>Through DataList: the 1095-C and 1095-B entered, saved and reopened; the 1094-B, 1094-C and W-3C totals of a payer and their "no data" answers.</summary>
Public Class DataListFormsDTests

    ''' <summary>
    ''' Calls the private CellClick handler by reflection with only the given row selected, so the
    ''' handler sees the row it would see after a real click.
    ''' </summary>
    Private Shared Sub Click(ByVal dl As DataList, ByVal handler As String, ByVal grid As DataGridView, ByVal row As Integer)
        grid.ClearSelection()
        grid.Rows(row).Selected = True
        GetType(DataList).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dl, {grid, New DataGridViewCellEventArgs(1, row)})
    End Sub

    ''' <summary>The data-entry window of the form type with the payer chosen.</summary>
    Private Shared Function Open(ByVal formType As IrsFormType) As DataList
        Dim dl As New DataList(New MdiHostVm(), formType)
        dl.Show()
        ' Index 1 is the payer the test data adds; setting it runs the window's payer-change
        ' handling, which fills the lists or the transmittal.
        dl.cboCompany.SelectedIndex = 1
        Return dl
    End Function

    ''' <summary>Chooses the payer again, as the user does to reload a transmittal.</summary>
    Private Shared Sub Reload(ByVal dl As DataList)
        ' Passing through index 0 makes the index really change; setting 1 while it is already 1
        ' would not raise SelectedIndexChanged, and the transmittal would not be reloaded.
        dl.cboCompany.SelectedIndex = 0
        dl.cboCompany.SelectedIndex = 1
    End Sub

    <Fact>
    Public Sub DataListEntersSavesAndReopensA1095CWithTwoMonthsOfCodes()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            ' The helper returns the ids it made; Item2 is used later as the recipient id.
            FormsDTests.AddPayerAndRecipient(db, "111-22-3333", "Ann", "Adams")
            Dim dl = Open(IrsFormType._1095C)
            Click(dl, "dgvRecipFormsNotReadyForFiling_CellClick", dl.dgvRecipFormsNotReadyForFiling, 0)
            Dim uc = CType(dl.IrsForm1095Cuc1, IrsForm1095Cuc)
            Assert.Equal("Adams", uc.txtRecipientNameLast.Text)
            uc.cbbCoverageJan.Text = "1E"
            uc.cbbCoverageFeb.Text = "1A"
            ' January and February get coverage codes and March is left blank, so the reopen shows
            ' whether only entered months are kept.
            uc.cbbSection4980hJan.Text = "2C"
            uc.txtContributionJan.Text = "95.50"
            dl.btnSave.PerformClick()
            Assert.Equal(0, dl.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.Equal(1, dl.dgvRecipFormsReadyForFiling.Rows.Count)

            uc.ResetWithoutRecipient()
            Click(dl, "dgvRecipFormsReadyForFiling_CellClick", dl.dgvRecipFormsReadyForFiling, 0)
            ' Expected, in order: January and February coverage, an empty March, January's 4980H
            ' code and January's contribution kept as typed.
            Assert.Equal({"1E", "1A", "", "2C", "95.50"}, {uc.cbbCoverageJan.Text, uc.cbbCoverageFeb.Text, uc.cbbCoverageMar.Text, uc.cbbSection4980hJan.Text, uc.txtContributionJan.Text})
            Assert.Empty(dialogs.Texts)
            dl.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DataListEntersSavesAndReopensA1095B()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            FormsDTests.AddPayerAndRecipient(db, "111-22-3333", "Ann", "Adams")
            Dim dl = Open(IrsFormType._1095B)
            Click(dl, "dgvRecipFormsNotReadyForFiling_CellClick", dl.dgvRecipFormsNotReadyForFiling, 0)
            Dim uc = CType(dl.IrsForm1095Buc1, IrsForm1095Buc)
            ' The origin is picked from the combo's list, and read back through Text after the
            ' reopen.
            uc.cbbOriginCoverage.SelectedItem = "B"
            uc.txtL23_FirstName.Text = "Ann"
            uc.txtL23_LastName.Text = "Adams"
            uc.txtL23_TIN.Text = "111-22-3333"
            uc.chkIs23AllMonths.Checked = True
            dl.btnSave.PerformClick()
            Assert.Equal(1, dl.dgvRecipFormsReadyForFiling.Rows.Count)

            uc.ResetWithoutRecipient()
            Click(dl, "dgvRecipFormsReadyForFiling_CellClick", dl.dgvRecipFormsReadyForFiling, 0)
            Assert.Equal({"B", "Ann", "111-22-3333"}, {uc.cbbOriginCoverage.Text, uc.txtL23_FirstName.Text, uc.txtL23_TIN.Text})
            Assert.True(uc.chkIs23AllMonths.Checked)
            Assert.Empty(dialogs.Texts)
            dl.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DataListShowsThe1094BAnd1094CTotalsOfAPayerOrThatThereIsNone()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            Dim ids = FormsDTests.AddPayerAndRecipient(db, "111-22-3333", "Ann", "Adams")
            Dim b = Open(IrsFormType._1094B)
            Dim c = Open(IrsFormType._1094C)
            ' Each transmittal opened with no 1095 data shows one message, in the order the
            ' windows were opened.
            Assert.Equal(2, dialogs.Texts.Count)
            Assert.Contains("No 1094-B information", dialogs.Texts(0))
            Assert.Contains("No 1094-C information", dialogs.Texts(1))

            ' The 1095 forms are saved through their view models, with Nothing for the owner, so
            ' no entry window is involved; the 1095-C takes one code for all months.
            Dim b95 As New IrsForm1095BVm(Nothing) With {.RecipientId = ids.Item2, .OriginCoverage = "A"}
            b95.UpdateTaxData()
            Dim c95 As New IrsForm1095CVm(Nothing) With {.RecipientId = ids.Item2}
            c95.Coverage("AllMonths") = "1A"
            c95.UpdateTaxData()
            Reload(b)
            Reload(c)
            ' Reloading with 1095 data present adds no message to the two from before.
            Assert.Equal(2, dialogs.Texts.Count)
            ' One saved 1095-B gives a total form count of "1".
            Assert.Equal("1", CType(b.IrsForm1094Bvb1, IrsForm1094Bvb).txtTotalFormCount.Text)
            Dim uc = CType(c.IrsForm1094Cuc1, IrsForm1094Cuc)
            Assert.Equal("1", uc.txtTotalFormCount.Text)
            uc.txtContactFirstName.Text = "Cy"
            uc.txtContactLastName.Text = "Clark"
            c.btnSave.PerformClick()
            ' The saved contact name is trimmed before it is compared.
            Assert.Equal("Clark", db.Query("SELECT FilerContactLastName FROM IrsFormData1094C").Rows(0)(0).ToString().Trim())
            b.Close()
            c.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DataListShowsTheW3CTotalsOfAPayerOrThatThereIsNone()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            Dim ids = FormsDTests.AddPayerAndRecipient(db, "111-22-3333", "Ann", "Adams")
            Dim dl = Open(IrsFormType._W3C)
            Assert.Equal(1, dialogs.Texts.Count)
            Assert.Contains("No W-3C information", dialogs.Texts(0))

            ' Wages reported 1000 and correct 1250; the W-3C shows one W-2C and both sums
            ' formatted with separators and two decimals.
            Dim w2c As New IrsFormW2CVm(Nothing) With {.RecipientId = ids.Item2, .YearCorrected = "2018", .AmtWagesReported = "1000", .AmtWagesCorrect = "1250"}
            w2c.UpdateTaxData()
            Reload(dl)
            Dim uc = CType(dl.IrsFormW3Cuc1, IrsFormW3CUc)
            Assert.Equal({"1", "1,000.00", "1,250.00"}, {uc.txtW2cNum.Text, uc.txtAmtWagesReported.Text, uc.txtAmtWagesCorrect.Text})
            ' The reload with data present shows no second message.
            Assert.Equal(1, dialogs.Texts.Count)
            dl.Close()
        End Using
    End Sub
End Class
