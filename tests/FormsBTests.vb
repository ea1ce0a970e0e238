Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>1099-LTC, 1099-MISC, 1099-PATR, 1099-R and 5498 saved, read back, deleted and refused through their view models.</summary>
Public Class FormsBTests

    ''' <summary>A payer with one recipient; returns the payer's id and the recipient's id.</summary>
    Friend Shared Function AddPayerAndRecipient() As Tuple(Of Integer, Integer)
        ' Parameters carry the encrypted TINs. Each last_insert_rowid() takes the id of the entity
        ' inserted just before it: the payer for Filer and the recipient for Recipient. The final
        ' SELECT gives the scalar call its result, the new filer's id.
        Dim sql = "INSERT INTO BusinessEntity (TaxId, IsTaxIdSsn, EntityName1, AddressCountryCode) VALUES (@PayerTin, 0, 'Payer Inc', 'US');
                   INSERT INTO Filer (FilerEntityId) VALUES (last_insert_rowid());
                   INSERT INTO BusinessEntity (TaxId, IsTaxIdSsn, PersNameFirst, PersNameLast, AddressCountryCode, AddressCity, AddressStateOrProvince)
                       VALUES (@RecipientTin, 1, 'Ann', 'Adams', 'US', 'Albany', 'NY');
                   INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES ((SELECT MAX(Id) FROM Filer), last_insert_rowid());
                   SELECT MAX(Id) FROM Filer;"
        Dim filerId = CInt(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, sql,
            {New SQLiteParameter("@PayerTin", DataEncryption.Encrypt("12-3456789")), New SQLiteParameter("@RecipientTin", DataEncryption.Encrypt("111-22-3333"))}))
        ' The recipient id is read in a second call with MAX(Id), which assumes nothing else
        ' inserts recipients in between.
        Return Tuple.Create(filerId, CInt(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, "SELECT MAX(Id) FROM Recipient")))
    End Function

    ''' <summary>Saves the form, reads it back (the row goes to check), deletes it and finds the table empty.</summary>
    Private Shared Sub SaveReadBackDelete(ByVal db As TestDatabase, ByVal vm As BaseIrsFormVm, ByVal table As String, ByVal check As Action(Of DataRow))
        ' Each call adds its own payer and recipient, so the ids differ from any added earlier in
        ' the same test.
        Dim ids = AddPayerAndRecipient()
        vm.RecipientId = ids.Item2
        vm.CurrFilerId = ids.Item1
        ' An empty result means the validator refused nothing and the form was written; the first
        ' form for the recipient gets transaction id 01.
        Assert.Empty(vm.UpdateTaxData())
        Assert.Equal("01", vm.TransId)
        vm.RetrieveTaxData(ids.Item2, ids.Item1, vm.TransId)
        ' The row RetrieveTaxData puts in DtTax carries the recipient's name beside the form's
        ' columns, so PersNameLast can be checked here.
        Dim row = BaseIrsFormVm.DtTax.Rows(0)
        Assert.Equal("Adams", row("PersNameLast").ToString())
        Assert.Equal("AC1", row("AccountNumber").ToString())
        ' A form that passed validation is saved with IsFinished True.
        Assert.True(CBool(row("IsFinished")))
        ' check sees the row before Delete empties the table that the last assert counts.
        check(row)
        vm.Delete()
        Assert.Equal(0, CInt(db.Query("SELECT COUNT(*) AS n FROM " & table).Rows(0)("n")))
    End Sub

    <Fact>
    Public Sub Form1099LtcIsSavedReadBackAndDeleted()
        Using db As New TestDatabase()
            SaveReadBackDelete(db, New IrsForm1099LtcVm(Nothing) With {.AccountNumber = "AC1", .AmtGrossBenefits = "1234.5",
                .IsPerDiem = True, .IsQualifiedContract = True, .InsuredTaxId = "123-45-6780", .InsuredName1 = "Bob Brown",
                .InsuredCity = "Troy", .InsuredState = "NY", .InsuredZip = "12180", .IsChronically = True, .DateCertified = "03/15/2019"},
                "IrsFormData1099Ltc",
                Sub(row)
                    ' The text 1234.5 comes back as the decimal 1234.5, and AmtDeathBenefits,
                    ' never set, reads back NULL.
                    Assert.Equal(1234.5D, CDec(row("AmtGrossBenefits")))
                    Assert.True(IsDBNull(row("AmtDeathBenefits")))
                    ' IsReimbursed and IsTerminally were not set and read back False, beside the
                    ' three flags that were set.
                    Assert.Equal({True, False, True, True, False}, {CBool(row("IsPerDiem")), CBool(row("IsReimbursed")), CBool(row("IsQualifiedContract")), CBool(row("IsChronically")), CBool(row("IsTerminally"))})
                    Assert.Equal({"123-45-6780", "Bob Brown", "Troy", "NY", "12180"}, {"InsuredTaxId", "InsuredName1", "InsuredCity", "InsuredState", "InsuredZip"}.Select(Function(c) row(c).ToString().Trim()).ToArray())
                    Assert.Equal(New Date(2019, 3, 15), CDate(row("DateCertified").ToString()))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Form1099MiscIsSavedReadBackAndDeletedAndItsNecCountsFor1096()
        Using db As New TestDatabase()
            ' The view model's names differ from the columns: NonEmployeeCompensation goes to
            ' AmtNonEeCompensation, Rents to AmtRent, HasPayerMadeDirectSalesGt5000 to
            ' IsSoldResaleProducts5000Plus, StateCode1 to StateCode01 and StateId1 to
            ' PayerStateCode01.
            Dim nec As New IrsForm1099MiscVm(Nothing) With {.AccountNumber = "AC1", .NonEmployeeCompensation = "5000", .Rents = "1,200.00",
                .HasPayerMadeDirectSalesGt5000 = True, .StateCode1 = "NY", .StateId1 = "NY-1", .StateTaxWithheld1 = "20", .StateIncome1 = "300"}
            SaveReadBackDelete(db, nec, "IrsFormData1099Misc",
                Sub(row)
                    Assert.Equal(5000D, CDec(row("AmtNonEeCompensation")))
                    Assert.Equal(1200D, CDec(row("AmtRent")))
                    Assert.True(CBool(row("IsSoldResaleProducts5000Plus")))
                    Assert.Equal({"NY", "NY-1"}, {row("StateCode01").ToString(), row("PayerStateCode01").ToString()})
                    Assert.Equal({20D, 300D}, {CDec(row("AmtTaxWithheldState01")), CDec(row("AmtIncomeState01"))})
                End Sub)

            ' The 1096 reads the NEC choice from the saved forms: with NEC on one form, without on another.
            Dim filerId = CInt(db.Query("SELECT MAX(Id) AS n FROM Filer").Rows(0)("n"))
            ' withNec runs the query built by QueryBuilder.Get1099MiscDataForAll for this filer
            ' and returns the WithNEC column of its first row.
            Dim withNec = Function() CInt(DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, QueryBuilder.Get1099MiscDataForAll("2"), {New SQLiteParameter("@FilerId", filerId)}).Tables(0).Rows(0)("WithNEC"))
            ' The NEC form has already been deleted, so the rents-only form saved here for the
            ' same recipient is the only one and WithNEC is 0.
            Dim rentsOnly As New IrsForm1099MiscVm(Nothing) With {.RecipientId = nec.RecipientId, .Rents = "700"}
            rentsOnly.UpdateTaxData()
            Assert.Equal(0, withNec())
            ' Clearing TransId lets the deleted NEC form be saved again; with it beside the
            ' rents-only form, WithNEC becomes 1.
            nec.TransId = ""
            nec.UpdateTaxData()
            Assert.Equal(1, withNec())
        End Using
    End Sub

    <Fact>
    Public Sub Form1099PatrIsSavedReadBackAndDeleted()
        Using db As New TestDatabase()
            SaveReadBackDelete(db, New IrsForm1099PatrVm(Nothing) With {.AccountNumber = "AC1", .AmtPatronage = "900", .AmtQualified = "45.5",
                .AmtOtherCredits = "12", .OtherCredits = "Fuel credit", .IsSecondTaxIdNotice = True}, "IrsFormData1099Patr",
                Sub(row)
                    ' AmtQualified is stored as AmtQualifiedPayment, and IsSecondTaxIdNotice as
                    ' IsSecondTaxIdNoticed.
                    Assert.Equal({900D, 45.5D, 12D}, {CDec(row("AmtPatronage")), CDec(row("AmtQualifiedPayment")), CDec(row("AmtOtherCredits"))})
                    Assert.Equal("Fuel credit", row("OtherCredits").ToString().Trim())
                    Assert.True(CBool(row("IsSecondTaxIdNoticed")))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Form1099RIsSavedReadBackAndDeleted()
        Using db As New TestDatabase()
            SaveReadBackDelete(db, New IrsForm1099Rvm(Nothing) With {.AccountNumber = "AC1", .AmtGrossDistribution = "10000", .AmtTaxable = "8000",
                .DistributionCode = "7", .PaymentDate = "06/30/2019", .FirstYearOfRoth = "2015", .PercentOther = "25", .IsIraSepSimple = True,
                .State1 = "NY", .StateIdNo1 = "NY-9", .StateTaxWithheld1 = "150", .Local1 = "Albany", .LocalTaxWithheld1 = "10"},
                "IrsFormData1099R",
                Sub(row)
                    Assert.Equal({10000D, 8000D, 150D, 10D}, {CDec(row("AmtGrossDistribution")), CDec(row("AmtTaxable")), CDec(row("StateTaxWithheld1")), CDec(row("LocalTaxWithheld1"))})
                    Assert.Equal(New Date(2019, 6, 30), CDate(row("PaymentDate").ToString()))
                    ' FirstYearOfRoth and PercentOther come back as the integers 2015 and 25.
                    Assert.Equal({2015, 25}, {CInt(row("FirstYearOfRoth")), CInt(row("PercentOther"))})
                    Assert.Equal({"7", "NY", "NY-9", "Albany"}, {"DistributionCode", "State1", "StateIDNo1", "Local1"}.Select(Function(c) row(c).ToString().Trim()).ToArray())
                    Assert.True(CBool(row("IsIRASEPSIMPLE")))
                    ' IsTotalDistribution was not set and reads back False.
                    Assert.False(CBool(row("IsTotalDistribution")))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Form5498IsSavedReadBackAndDeleted()
        Using db As New TestDatabase()
            SaveReadBackDelete(db, New IrsForm5498Vm(Nothing) With {.AccountNumber = "AC1", .AmtIraContributions = "6000", .AmtFairMarket = "25000",
                .IsIra = True, .IsRmd = True, .DateRmd = "04/01/2019", .AmtRmd = "900", .AmtPostponed = "500", .YearPostponed = "2018",
                .CodePostponed = "FD", .AmtRepayments = "100", .CodeRepayments = "Q", .AmtAssetFairMarket = "700", .CodeAsset = "AB"},
                "IrsFormData5498",
                Sub(row)
                    ' Each amount column is read back as a decimal, in the order listed, from 6000
                    ' through 700.
                    Assert.Equal({6000D, 25000D, 900D, 500D, 100D, 700D}, {"AmtIraContributions", "AmtFairMarket", "AmtRMD", "AmtPostponed", "AmtRepayments", "AmtAssetFairMarket"}.Select(Function(c) CDec(row(c))).ToArray())
                    ' Only IRA and RMD were set, so IsSEP reads back False.
                    Assert.Equal({True, False, True}, {CBool(row("IsIRA")), CBool(row("IsSEP")), CBool(row("IsRMD"))})
                    Assert.Equal(New Date(2019, 4, 1), CDate(row("DateRMD").ToString()))
                    Assert.Equal({"2018", "FD", "Q", "AB"}, {"YearPostponed", "CodePostponed", "CodeRepayments", "CodeAsset"}.Select(Function(c) row(c).ToString().Trim()).ToArray())
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ValidatorsRefuseWhatTheFormsDoNotAllow()
        ' An LTC form with one amount, an ordinary insured TIN and a valid certification date
        ' passes. Per diem and reimbursed together are refused on IsPerDiem, and an insured TIN
        ' beginning 666 is refused.
        Assert.Empty(New Validator1099Ltc().Valid(New IrsForm1099LtcVm(Nothing) With {.AmtGrossBenefits = "10", .InsuredTaxId = "123-45-6780", .DateCertified = "01/02/2019"}))
        Assert.Equal({"IsPerDiem"}, New Validator1099Ltc().Valid(New IrsForm1099LtcVm(Nothing) With {.AmtGrossBenefits = "10", .IsPerDiem = True, .IsReimbursed = True}).Keys.ToArray())
        Assert.Equal({"InsuredTaxId"}, New Validator1099Ltc().Valid(New IrsForm1099LtcVm(Nothing) With {.AmtGrossBenefits = "10", .InsuredTaxId = "666-12-3456"}).Keys.ToArray())

        ' The direct-sales flag alone counts as content on a 1099-MISC, while a form with nothing
        ' on it is refused under Amounts.
        Assert.Empty(New Validator1099Misc().Valid(New IrsForm1099MiscVm(Nothing) With {.HasPayerMadeDirectSalesGt5000 = True}))
        Assert.Equal({"Amounts"}, New Validator1099Misc().Valid(New IrsForm1099MiscVm(Nothing)).Keys.ToArray())
        ' State tax withheld with no state code is refused on StateCode1.
        Assert.Equal({"StateCode1"}, New Validator1099Misc().Valid(New IrsForm1099MiscVm(Nothing) With {.Rents = "1", .StateTaxWithheld1 = "1"}).Keys.ToArray())

        ' An other-credits description with no amount is refused on AmtOtherCredits.
        Assert.Equal({"AmtOtherCredits"}, New Validator1099Patr().Valid(New IrsForm1099PatrVm(Nothing) With {.AmtPatronage = "1", .OtherCredits = "Fuel"}).Keys.ToArray())

        ' Repayment code X is refused, while Q passes in the save test; ticking both IRA and SEP
        ' is refused on IsIra.
        Assert.Equal({"CodeRepayments"}, New Validator5498().Valid(New IrsForm5498Vm(Nothing) With {.AmtRepayments = "1", .CodeRepayments = "X"}).Keys.ToArray())
        Assert.Equal({"IsIra"}, New Validator5498().Valid(New IrsForm5498Vm(Nothing) With {.AmtSep = "1", .IsIra = True, .IsSep = True}).Keys.ToArray())
    End Sub

    <Fact>
    Public Sub Validator1099RKeepsPaymentDateAndBox11YearWithinTheTaxYear()
        Dim v As New Validator1099R()
        ' r returns the refused keys for a distribution of 100 with the given payment date and Box
        ' 11 year; an empty string leaves that field blank and it is not refused.
        Dim r = Function(pay As String, roth As String) v.Valid(New IrsForm1099Rvm(Nothing) With {.AmtGrossDistribution = "100", .PaymentDate = pay, .FirstYearOfRoth = roth}).Keys.ToArray()
        ' The last day of 2019 and the year 2019 both pass, so the tax year checked against is
        ' 2019.
        Assert.Empty(r("12/31/2019", "2019"))
        ' A date one day past the year is refused on PaymentDate, and so is an impossible date.
        Assert.Equal({"PaymentDate"}, r("01/01/2020", ""))
        Assert.Equal({"PaymentDate"}, r("13/45/2019", ""))
        ' A Box 11 year after 2019, or one with a trailing dot, is refused on FirstYearOfRoth.
        Assert.Equal({"FirstYearOfRoth"}, r("", "2020"))
        Assert.Equal({"FirstYearOfRoth"}, r("", "2019."))
        ' A percentage of 150 is refused on YourPercentage.
        Assert.Equal({"YourPercentage"}, v.Valid(New IrsForm1099Rvm(Nothing) With {.AmtGrossDistribution = "1", .YourPercentage = "150"}).Keys.ToArray())
    End Sub
End Class
