Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>1098-T, 1099-B, 1099-DIV and 1099-G saved, read back and deleted through their view models; their refusals; the 1096 totals.</summary>
Public Class FormsATests

    ''' <summary>A payer ("Payer Inc") and one recipient (Ann Adams); returns the payer's and the recipient's ids.</summary>
    Friend Shared Function AddPayerAndRecipient(ByVal db As TestDatabase) As Tuple(Of Integer, Integer)
        ' The TINs are stored encrypted, and each child row takes MAX(Id) of its parent table, so
        ' the script assumes no other rows are inserted between its statements.
        db.Execute("INSERT INTO BusinessEntity (TaxId, EntityName1, AddressCountryCode, IsTaxIdSsn) VALUES ('" & DataEncryption.Encrypt("12-3456789") & "', 'Payer Inc', 'US', 0);
                    INSERT INTO Filer (FilerEntityId) VALUES ((SELECT MAX(Id) FROM BusinessEntity));
                    INSERT INTO BusinessEntity (TaxId, PersNameFirst, PersNameLast, AddressCountryCode, AddressCity, AddressStateOrProvince, IsTaxIdSsn) VALUES ('" & DataEncryption.Encrypt("111-22-3333") & "', 'Ann', 'Adams', 'US', 'Albany', 'NY', 1);
                    INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES ((SELECT MAX(Id) FROM Filer), (SELECT MAX(Id) FROM BusinessEntity));")
        ' MAX(Id) again picks the rows just added; callers use Item1 as the filer id and Item2 as
        ' the recipient id.
        Return Tuple.Create(CInt(db.Query("SELECT MAX(Id) AS n FROM Filer").Rows(0)("n")), CInt(db.Query("SELECT MAX(Id) AS n FROM Recipient").Rows(0)("n")))
    End Function

    ''' <summary>Saves vm as a new form, reads it back into DtTax and returns its row; the caller checks the columns, then it is deleted.</summary>
    Private Shared Function SaveAndReadBack(ByVal vm As BaseIrsFormVm, ByVal ids As Tuple(Of Integer, Integer)) As DataRow
        vm.RecipientId = ids.Item2
        vm.CurrFilerId = ids.Item1
        ' UpdateTaxData returns the validation refusals, so an empty result means the form passed
        ' its validator and was written.
        Assert.Empty(vm.UpdateTaxData())
        ' The first form saved for a recipient is expected to get transaction id 01, and the
        ' read-back below relies on that id.
        Assert.Equal("01", vm.TransId)
        ' RetrieveTaxData fills the shared DtTax table, so the returned row is only good until the
        ' next retrieval by any form view model.
        vm.RetrieveTaxData(ids.Item2, ids.Item1, vm.TransId)
        Assert.Equal(1, BaseIrsFormVm.DtTax.Rows.Count)
        Return BaseIrsFormVm.DtTax.Rows(0)
    End Function

    ''' <summary>
    ''' Deletes the form the view model holds, then expects its TransId cleared and the named table
    ''' empty; that holds because each test saves one form.
    ''' </summary>
    Private Shared Sub DeleteAndCheck(ByVal db As TestDatabase, ByVal vm As BaseIrsFormVm, ByVal table As String)
        vm.Delete()
        Assert.Equal("", vm.TransId)
        ' COUNT(*) comes back as a Long, so the expected value is written 0L; a boxed Integer 0
        ' would not be equal to it.
        Assert.Equal(0L, db.Query("SELECT COUNT(*) AS n FROM " & table).Rows(0)("n"))
    End Sub

    <Fact>
    Public Sub Form1098TIsSavedReadBackAndDeleted()
        Using db As New TestDatabase()
            Dim ids = AddPayerAndRecipient(db)
            ' Amounts go in as text: 4,500.00 with a thousands separator becomes 4500, 1000 stays
            ' 1000 and 25.5 stays 25.5. The flags typed as strings are given CStr(True).
            Dim vm As New IrsForm1098Tvm(Nothing) With {.AccountNumber = "S1", .AmtQualifiledReceived = "4,500.00", .AmtScholarships = "1000",
                .AmtAdjustCsholarships = "25.5", .IsBegininJanuary = CStr(True), .IsHalfTime = True, .IsSolicitedTin = CStr(True)}
            Dim row = SaveAndReadBack(vm, ids)
            ' Property and column names differ: AmtQualifiledReceived is stored as AmtTuition,
            ' AmtScholarships as AmtGrants and AmtAdjustCsholarships as AmtAdjustPriorYear.
            Assert.Equal(4500D, CDec(row("AmtTuition")))
            Assert.Equal(1000D, CDec(row("AmtGrants")))
            Assert.Equal(25.5D, CDec(row("AmtAdjustPriorYear")))
            ' An amount left unset is saved as NULL, not as zero.
            Assert.True(IsDBNull(row("AmtRefund")))
            ' IsBegininJanuary is stored in IsAcademicPeriod, and IsGraduate, never set, must read
            ' back False.
            Assert.True(CBool(row("IsAcademicPeriod")) AndAlso CBool(row("IsHalfTime")) AndAlso CBool(row("IsSolicitedTIN")))
            Assert.False(CBool(row("IsGraduate")))
            Assert.Equal("S1", row("AccountNumber").ToString())
            DeleteAndCheck(db, vm, "IrsFormData1098T")
        End Using
    End Sub

    <Fact>
    Public Sub Form1099BIsSavedReadBackAndDeleted()
        Using db As New TestDatabase()
            Call New DbUpdateVm().Update()
            Dim ids = AddPayerAndRecipient(db)
            ' Dates are entered as MM/dd/yyyy text, IsShortTerm takes a CheckState rather than a
            ' Boolean, and a signed amount such as -20.50 must keep its sign.
            Dim vm As New IrsForm1099BVm(Nothing) With {.Form8949Code = "A", .PropertyDescription = "100 sh XYZ", .Cusip = "123456789",
                .DateAcquired = "03/15/2018", .DateSold = "06/01/2019", .AmtProceeds = "2,000.00", .AmtCost = "1500", .AmtBartering = "150",
                .AmtAggregateProfit = "-20.50", .IsShortTerm = CheckState.Checked, .IsQof = True, .State1 = "NY", .StateTaxWithheld1 = "12"}
            Dim row = SaveAndReadBack(vm, ids)
            Assert.Equal("A", row("FORM8949Code").ToString())
            Assert.Equal("100 sh XYZ", row("PropertyDescription").ToString())
            Assert.Equal(New Date(2018, 3, 15), CDate(row("DateAcquired")))
            Assert.Equal(New Date(2019, 6, 1), CDate(row("DateSold")))
            Assert.Equal(2000D, CDec(row("AmtProceeds")))
            Assert.Equal(-20.5D, CDec(row("AmtAggregateProfit")))
            Assert.True(CBool(row("IsShortTerm")) AndAlso CBool(row("IsQOF")))
            ' Flags the test never sets, including the print and e-file marks, are False after a
            ' new save.
            Assert.False(CBool(row("IsLongTerm")) OrElse CBool(row("IsPrinted")) OrElse CBool(row("IsEFile")))
            Assert.Equal(12D, CDec(row("StateTaxWithheld1")))
            ' Saving again while TransId is still 01 rewrites the same row; the empty table after
            ' the single delete in DeleteAndCheck shows no second row was added.
            vm.AmtProceeds = "2500"
            Assert.Empty(vm.UpdateTaxData())
            Assert.Equal(2500D, CDec(db.Query("SELECT AmtProceeds FROM IrsFormData1099b").Rows(0)(0)))
            DeleteAndCheck(db, vm, "IrsFormData1099b")
        End Using
    End Sub

    <Fact>
    Public Sub Form1099DivIsSavedReadBackAndDeleted()
        Using db As New TestDatabase()
            Dim ids = AddPayerAndRecipient(db)
            ' State data goes in the second state slot here, and the read-back of State2 and
            ' StateIDNo2 shows the slot number is kept.
            Dim vm As New IrsForm1099DivVm(Nothing) With {.TotalDividends = "800", .QualifiedDividends = "600.25", .FederalTax = "80",
                .Section199A = "5", .CountryPossession = "Canada", .IsFatcaFilingRequirement = True, .State2 = "CA", .StateIdNo2 = "99", .StateTaxWithheld2 = "7"}
            Dim row = SaveAndReadBack(vm, ids)
            Assert.Equal(800D, CDec(row("AmtTotalDividends")))
            Assert.Equal(600.25D, CDec(row("AmtQualifiedDividends")))
            Assert.Equal(5D, CDec(row("AmtSection199A")))
            Assert.Equal("Canada", row("CountryPossession").ToString())
            Assert.True(CBool(row("IsFATCA")))
            ' The second-TIN flag was never set and reads back False.
            Assert.False(CBool(row("IsSecondTaxIdNoted")))
            Assert.Equal({"CA", "99"}, {row("State2").ToString(), row("StateIDNo2").ToString()})
            DeleteAndCheck(db, vm, "IrsFormData1099Div")
        End Using
    End Sub

    <Fact>
    Public Sub Form1099GIsSavedReadBackAndDeleted()
        Using db As New TestDatabase()
            Call New DbUpdateVm().Update()
            Dim ids = AddPayerAndRecipient(db)
            ' Box2TaxYear is given as four-digit text and read back as the integer 2018; a
            ' two-digit year is refused in the validator test.
            Dim vm As New IrsForm1099GVm(Nothing) With {.AmtUnemployment = "3,200.00", .AmtStateRefunds = "140", .Box2TaxYear = "2018",
                .AmtRtaa = "10", .IsTradeIncome = True, .IsSecondTaxIdNotice = True}
            Dim row = SaveAndReadBack(vm, ids)
            Assert.Equal(3200D, CDec(row("AmtUnemployment")))
            Assert.Equal(10D, CDec(row("AmtRTAA")))
            Assert.Equal(2018, CInt(row("Box2TaxYear")))
            ' IsSecondTaxIdNotice on the view model is stored in the IsSecondTaxIdNoted column.
            Assert.True(CBool(row("IsTradeIncome")) AndAlso CBool(row("IsSecondTaxIdNoted")))
            DeleteAndCheck(db, vm, "IrsFormData1099G")
        End Using
    End Sub

    <Fact>
    Public Sub ValidatorsRefuseWhatTheirFormCannotHold()
        ' Each validator returns a dictionary keyed by the refused property, so comparing Keys to
        ' a one-item array means exactly that field is refused. One amount is enough for a 1098-T,
        ' while none at all is refused under Amounts.
        Assert.Empty(New Validator1098T().Valid(New IrsForm1098Tvm(Nothing) With {.AmtQualifiledReceived = "1"}))
        Assert.Equal({"Amounts"}, New Validator1098T().Valid(New IrsForm1098Tvm(Nothing)).Keys.ToArray())
        ' A sale dated before its acquisition is refused on DateSold, and so is an impossible date
        ' with month 13; a sale one day after acquisition clears the refusal.
        Dim b = New IrsForm1099BVm(Nothing) With {.AmtProceeds = "1", .DateAcquired = "06/01/2019", .DateSold = "05/01/2019"}
        Assert.Equal({"DateSold"}, New Validator1099B().Valid(b).Keys.ToArray())
        b.DateSold = "13/45/2019"
        Assert.Equal({"DateSold"}, New Validator1099B().Valid(b).Keys.ToArray())
        b.DateSold = "06/02/2019"
        Assert.Empty(New Validator1099B().Valid(b))
        ' State tax withheld without a state is refused on State1.
        Assert.Equal({"State1"}, New Validator1099Div().Valid(New IrsForm1099DivVm(Nothing) With {.TotalDividends = "1", .StateTaxWithheld1 = "1"}).Keys.ToArray())
        ' A two-digit Box 2 year such as 18 is refused.
        Assert.Equal({"Box2TaxYear"}, New Validator1099G().Valid(New IrsForm1099GVm(Nothing) With {.AmtStateRefunds = "1", .Box2TaxYear = "18"}).Keys.ToArray())
        ' A 1096 with no form type is refused on FormType; once a type is set, the address a@b is
        ' refused on ContactEmail.
        Assert.Equal({"FormType"}, New Validator1096().ValidForm(New IrsForm1096Vm(Nothing) With {.TotalAmout = "1"}).Keys.ToArray())
        Assert.Equal({"ContactEmail"}, New Validator1096().ValidForm(New IrsForm1096Vm(Nothing) With {.FormType = "IrsFormData1099Int", .ContactEmail = "a@b"}).Keys.ToArray())
    End Sub

    <Fact>
    Public Sub Form1096TotalsFollowFormTypeAndFilingMethodAndAreSavedAsThePendingRow()
        Using db As New TestDatabase()
            Dim ids = AddPayerAndRecipient(db)
            ' Two 1099-INT forms are saved: 100 with 10 withheld, and 50.25 with no federal
            ' amount. The totals over both are therefore 2 forms, 150.25 and 10.
            For Each amounts In {({"100", "10"}), ({"50.25", Nothing})}
                Dim int As New IrsForm1099IntVm(Nothing) With {.RecipientId = ids.Item2, .InterestIncome = amounts(0), .FederalIncome = amounts(1)}
                int.UpdateTaxData()
            Next
            ' Marks the form with ClientId 02 as e-filed, so the filing-method argument of
            ' RetrieveTotals has two groups to split.
            db.Execute("UPDATE IrsFormData1099Int SET IsEFile = 1 WHERE ClientId = '02'")
            Dim vm As New IrsForm1096Vm(Nothing)

            ' With 2, both forms are counted. With 0, the expected totals are one form of 50.25,
            ' the second form's amount. With 1, the save below records one form and filing code P.
            vm.RetrieveTotals("IrsFormData1099Int", ids.Item1, 2)
            Dim all = BaseIrsFormVm.DtTax.Rows(0)
            Assert.Equal({2D, 150.25D, 10D}, {CDec(all("totalForms")), CDec(all("TotalAmount")), CDec(all("FederalIncomeTaxWithheld"))})
            vm.RetrieveTotals("IrsFormData1099Int", ids.Item1, 0)
            Assert.Equal({1D, 50.25D}, {CDec(BaseIrsFormVm.DtTax.Rows(0)("totalForms")), CDec(BaseIrsFormVm.DtTax.Rows(0)("TotalAmount"))})
            ' A form type with no saved forms still yields a row, with totalForms 0 as a Long
            ' rather than NULL.
            vm.RetrieveTotals("IrsFormData1099Div", ids.Item1, 2)
            Assert.Equal(0L, BaseIrsFormVm.DtTax.Rows(0)("totalForms"))

            vm.RetrieveTotals("IrsFormData1099Int", ids.Item1, 1)
            vm.ContactName = "Pat Payer"
            vm.ContactEmail = "pat@payer.com"
            vm.TotalAmout = "100.00"
            vm.Federal = "10.00"
            ' UpdateTaxData here takes the form type whose totals it files and returns its
            ' refusals, which are empty on success.
            Assert.Empty(vm.UpdateTaxData("IrsFormData1099Int"))
            ' A second save with a changed total rewrites the pending row instead of adding one,
            ' so one row remains and it holds 99.
            vm.TotalAmout = "99"
            Assert.Empty(vm.UpdateTaxData("IrsFormData1099Int"))
            Dim saved = db.Query("SELECT TotalFormCount, TotalReportedAmount, FederalTaxWithheld, FILING, IsFiled1099Int, IsFiled1099Div FROM IrsFormData1096")
            Assert.Equal(1, saved.Rows.Count)
            ' The columns come back as count 1, amount 99, withheld 10, filing P, and only the
            ' 1099-INT flag set.
            Assert.Equal({"1", "99", "10", "P", "True", "False"}, saved.Rows(0).ItemArray.Select(Function(v) CStr(v)).ToArray())
            ' The contact name is written to the payer's BusinessEntity row; Id 1 is the first
            ' entity inserted.
            Assert.Equal("Pat Payer", db.Query("SELECT CompContactName FROM BusinessEntity WHERE Id = 1").Rows(0)(0))
            ' Temp1096 is expected to be empty after the save.
            Assert.Equal(0L, db.Query("SELECT COUNT(*) FROM Temp1096").Rows(0)(0))

            ' Delete removes the saved 1096 row.
            vm.Delete()
            Assert.Equal(0L, db.Query("SELECT COUNT(*) FROM IrsFormData1096").Rows(0)(0))
        End Using
    End Sub
End Class
