Imports System.Reflection

''' <summary>Through DataList: a 1099-LTC, 1099-MISC, 1099-PATR, 1099-R and 5498 entered, saved, reopened and deleted on the data-entry window.</summary>
Public Class FormsBDataListTests

    ''' <summary>
    ''' Invokes a private CellClick handler by reflection, as if the user clicked column 1 of the
    ''' given row, after making that row the grid's only selection.
    ''' </summary>
    Private Shared Sub Click(ByVal dl As DataList, ByVal handler As String, ByVal grid As DataGridView, ByVal row As Integer)
        grid.ClearSelection()
        grid.Rows(row).Selected = True
        GetType(DataList).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dl, {grid, New DataGridViewCellEventArgs(1, row)})
    End Sub

    ''' <summary>
    ''' COUNT(*) comes back as a Long, so it is converted before it is compared with Integer counts.
    ''' </summary>
    Private Shared Function Count(ByVal db As TestDatabase, ByVal table As String) As Integer
        Return CInt(db.Query("SELECT COUNT(*) AS n FROM " & table).Rows(0)("n"))
    End Function

    ''' <summary>
    ''' Opens the window for the form type on the test payer, picks its recipient, fills the form
    ''' (fill), saves it, reopens it from the ready list (check reads the boxes back) and deletes it.
    ''' </summary>
    Private Shared Sub EnterSaveReopenDelete(Of T As UserControl)(ByVal type As IrsFormType, ByVal table As String, ByVal control As Func(Of DataList, Object),
                                                                 ByVal fill As Action(Of T), ByVal check As Action(Of T))
        ' dialogs collects the text of each message shown while it is alive; the tests expect it
        ' empty when a step succeeds and read the messages when a step should fail.
        Using db As New TestDatabase(), dialogs As New Dialogs()
            ' The shared FormsBTests helper writes through BaseVm.ConnectionString rather than
            ' through db.
            FormsBTests.AddPayerAndRecipient()
            Dim dl As New DataList(New MdiHostVm(), type)
            dl.Show()
            ' The test payer is expected at index 1 of the company list, and the next step expects
            ' its recipient in the not-ready grid.
            dl.cboCompany.SelectedIndex = 1
            ' The only recipient has no form yet, so it sits at row 0 of the not-ready list;
            ' clicking it opens a new form for that recipient.
            Click(dl, "dgvRecipFormsNotReadyForFiling_CellClick", dl.dgvRecipFormsNotReadyForFiling, 0)
            ' control picks the window's user control for this form type, and the cast to T lets
            ' fill and check use its named boxes.
            Dim uc = CType(control(dl), T)
            ' CallByName reads the box by name at run time, because T is only known to be a
            ' UserControl.
            Assert.Equal("Adams", CallByName(uc, "txtRecipientNameLast", CallType.Get).Text)
            fill(uc)
            dl.btnSave.PerformClick()
            Assert.Empty(dialogs.Texts)
            ' A successful save moves the recipient from the not-ready list to the ready list and
            ' writes one row.
            Assert.Equal(0, dl.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.Equal(1, dl.dgvRecipFormsReadyForFiling.Rows.Count)
            Assert.Equal(1, Count(db, table))

            ' Resetting first means check sees values reloaded from the saved row, not values left
            ' over from fill.
            CallByName(uc, "ResetWithoutRecipient", CallType.Method)
            Click(dl, "dgvRecipFormsReadyForFiling_CellClick", dl.dgvRecipFormsReadyForFiling, 0)
            check(uc)

            ' Deleting removes the row and returns the recipient to the not-ready list, with no
            ' message shown.
            dl.cmdDelete.PerformClick()
            Assert.Equal(0, Count(db, table))
            Assert.Equal(1, dl.dgvRecipFormsNotReadyForFiling.Rows.Count)
            Assert.Empty(dialogs.Texts)
            dl.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DataListEntersSavesReopensAndDeletesA1099Ltc()
        EnterSaveReopenDelete(Of IrsForm1099LtcUc)(IrsFormType._1099ltc, "IrsFormData1099Ltc", Function(dl) dl.IrsForm1099LtcUc1,
            Sub(uc)
                ' The payer's TIN is in the payer's box, the recipient's in the recipient's.
                Assert.Equal({"12-3456789", "111-22-3333"}, {uc.txtTaxpayerNo.Text, uc.txtFederalNum.Text})
                uc.txtAmtGrossBenefits.Text = "2,500.00"
                uc.chkIsPerDiem.Checked = True
                uc.txtInsuredName1.Text = "Bob Brown"
                uc.cboInsuredState.SelectedValue = "NY"
                ' Checking the terminally ill box clears the chronically ill box, so only one of
                ' the two is saved; check expects Chronically False and Terminally True.
                uc.chkIsChronically.Checked = True
                uc.chkIsTerminally.Checked = True
                Assert.False(uc.chkIsChronically.Checked)
                uc.DtpCertified.Text = "03/15/2019"
            End Sub,
            Sub(uc)
                Assert.Equal({"2,500.00", "Bob Brown", "NY", "03/15/2019"}, {uc.txtAmtGrossBenefits.Text, uc.txtInsuredName1.Text, CStr(uc.cboInsuredState.SelectedValue), uc.DtpCertified.Text})
                Assert.Equal({True, False, True}, {uc.chkIsPerDiem.Checked, uc.chkIsChronically.Checked, uc.chkIsTerminally.Checked})
                ' A blank payer form shows the payer's TIN in the payer's box.
                uc.ResetWithoutRecipient()
                ' A new form opened by button for the filer id shows the payer's TIN and an empty
                ' recipient TIN.
                uc.SetNewViewModelByBtn(CInt(BaseIrsFormVm.DtFiler.Rows(0)("Id")))
                Assert.Equal({"12-3456789", ""}, {uc.txtTaxpayerNo.Text, uc.txtFederalNum.Text})
                ' Reloads the saved form, transaction 01, so the delete that follows in
                ' EnterSaveReopenDelete finds it.
                uc.SetViewModel(uc.Vm.RecipientId, uc.Vm.CurrFilerId, "01")
            End Sub)
    End Sub

    <Fact>
    Public Sub DataListEntersSavesReopensAndDeletesA1099MiscWithItsNec()
        EnterSaveReopenDelete(Of IrsForm1099MiscUc)(IrsFormType._1099misc, "IrsFormData1099Misc", Function(dl) dl.IrsForm1099MiscUc1,
            Sub(uc)
                ' The recipient was added with IsTaxIdSsn 1, so its SSN box starts checked.
                Assert.True(uc.chkIsSsnRecipient.Checked)
                uc.txtNonEmployeeCompensation.Text = "5,000.00"
                uc.txtRents.Text = "1,200.00"
                uc.chkIsFatcaFilingRequirement.Checked = True
            End Sub,
            Sub(uc)
                Assert.Equal({"5,000.00", "1,200.00"}, {uc.txtNonEmployeeCompensation.Text, uc.txtRents.Text})
                Assert.True(uc.chkIsFatcaFilingRequirement.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub DataListEntersSavesReopensAndDeletesA1099Patr()
        EnterSaveReopenDelete(Of IrsForm1099PatrUc)(IrsFormType._1099patr, "IrsFormData1099Patr", Function(dl) dl.IrsForm1099PatrUc1,
            Sub(uc)
                uc.txtAmtPatronage.Text = "900"
                uc.txtQualifiedPayments.Text = "45.50"
                uc.txtAmtOtherCredits.Text = "12"
                uc.txtOtherCredits.Text = "Fuel credit"
            End Sub,
            Sub(uc)
                ' Amounts typed without decimals come back with two: 900 becomes 900.00 and 12
                ' becomes 12.00.
                Assert.Equal({"900.00", "45.50", "12.00", "Fuel credit"}, {uc.txtAmtPatronage.Text, uc.txtQualifiedPayments.Text, uc.txtAmtOtherCredits.Text, uc.txtOtherCredits.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub DataListEntersSavesReopensAndDeletesA1099R()
        EnterSaveReopenDelete(Of IrsForm1099Ruc)(IrsFormType._1099r, "IrsFormData1099R", Function(dl) dl.IrsForm1099Ruc1,
            Sub(uc)
                uc.txtAmtGrossDistribution.Text = "10,000.00"
                uc.txtDistributionCode.Text = "7"
                uc.txtFirstYearOfRoth.Text = "2015"
                uc.dtpPaymentDate.Text = "06/30/2019"
            End Sub,
            Sub(uc)
                Assert.Equal({"10,000.00", "7", "2015", "06/30/2019"}, {uc.txtAmtGrossDistribution.Text, uc.txtDistributionCode.Text, uc.txtFirstYearOfRoth.Text, uc.dtpPaymentDate.Text})
            End Sub)
    End Sub

    <Fact>
    Public Sub DataList1099RRefusesAPaymentDateAfterTheTaxYearAndABadBox11Year()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            FormsBTests.AddPayerAndRecipient()
            Dim dl As New DataList(New MdiHostVm(), IrsFormType._1099r)
            dl.Show()
            dl.cboCompany.SelectedIndex = 1
            Click(dl, "dgvRecipFormsNotReadyForFiling_CellClick", dl.dgvRecipFormsNotReadyForFiling, 0)
            Dim uc = CType(dl.IrsForm1099Ruc1, IrsForm1099Ruc)
            uc.txtAmtGrossDistribution.Text = "100"
            ' 01/02/2020 falls after the tax year this check uses, 2019, so the first save shows a
            ' message and writes nothing.
            uc.dtpPaymentDate.Text = "01/02/2020"
            dl.btnSave.PerformClick()
            uc.dtpPaymentDate.Text = "12/31/2019"
            ' The date is now within the year, but the Box 11 year 2019. with its trailing dot is
            ' refused, which gives the second message.
            uc.txtFirstYearOfRoth.Text = "2019."
            dl.btnSave.PerformClick()
            ' Exactly two messages appear, in save order, and no row is saved.
            Assert.Equal(2, dialogs.Texts.Count)
            Assert.Contains("on or before 12/31/2019", dialogs.Texts(0))
            Assert.Contains("Box 11", dialogs.Texts(1))
            Assert.Equal(0, Count(db, "IrsFormData1099R"))
            dl.Close()
        End Using
    End Sub

    <Fact>
    Public Sub DataListEntersSavesReopensAndDeletesA5498()
        EnterSaveReopenDelete(Of IrsForm5498Uc)(IrsFormType._5498, "IrsFormData5498", Function(dl) dl.IrsForm5498Uc1,
            Sub(uc)
                uc.txtAmtIraContributions.Text = "6,000.00"
                uc.chkIsIRA.Checked = True
                uc.chkIsRMD.Checked = True
                uc.dptDateRMD.Text = "04/01/2019"
                uc.txtCodeRepayments.Text = "Q"
                uc.txtAmtRepayments.Text = "100"
            End Sub,
            Sub(uc)
                ' The RMD date and repayment code Q read back as typed, while 100 comes back
                ' formatted as 100.00.
                Assert.Equal({"6,000.00", "04/01/2019", "Q", "100.00"}, {uc.txtAmtIraContributions.Text, uc.dptDateRMD.Text, uc.txtCodeRepayments.Text, uc.txtAmtRepayments.Text})
                Assert.Equal({True, True}, {uc.chkIsIRA.Checked, uc.chkIsRMD.Checked})
            End Sub)
    End Sub
End Class
