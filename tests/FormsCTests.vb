Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>W-2, W-2G and W-2C saved, read back and deleted through their view models; the W-3's totals; their refusals.</summary>
Public Class FormsCTests

    ''' <summary>A payer (EIN, name) and one recipient (SSN, first, last) of it; returns the payer's and the recipient's ids.</summary>
    Friend Shared Function AddPayerAndRecipient(ByVal db As TestDatabase, ByVal ssn As String, ByVal first As String, ByVal last As String) As Tuple(Of Integer, Integer)
        ' Both tax ids are stored encrypted, and the names are stored as plain text.
        Dim p = {New SQLiteParameter("@Ein", DataEncryption.Encrypt("12-3456789")), New SQLiteParameter("@Ssn", DataEncryption.Encrypt(ssn)),
                 New SQLiteParameter("@First", first), New SQLiteParameter("@Last", last)}
        ' The order matters. Each last_insert_rowid refers to the insert just before it, and
        ' MAX(Id) picks the Filer row this batch added. The payer gets the kinds "941 (Regular)"
        ' and "None Apply", and the recipient is flagged as having an SSN.
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString,
            "INSERT INTO BusinessEntity (TaxId, IsTaxIdSsn, EntityName1, AddressCountryCode, CompKindOfPayer, CompKindOfEmployer) VALUES (@Ein, 0, 'Employer Inc', 'US', '941 (Regular)', 'None Apply');
             INSERT INTO Filer (FilerEntityId) VALUES (last_insert_rowid());
             INSERT INTO BusinessEntity (TaxId, IsTaxIdSsn, PersNameFirst, PersNameLast, AddressCountryCode, AddressCity, AddressStateOrProvince) VALUES (@Ssn, 1, @First, @Last, 'US', 'Albany', 'NY');
             INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES ((SELECT MAX(Id) FROM Filer), last_insert_rowid());", p)
        ' The newest recipient row is the one just added. Item1 is its filer and Item2 is the
        ' recipient.
        Dim row = db.Query("SELECT FilerId, Id FROM Recipient ORDER BY Id DESC LIMIT 1").Rows(0)
        Return Tuple.Create(CInt(row("FilerId")), CInt(row("Id")))
    End Function

    Friend Shared Function SaveW2(ByVal recipientId As Integer, ByVal wages As String, ByVal state As String) As IrsFormW2Vm
        ' Social security and state wages equal the wages. Box 12 holds D with 500 and C with 40,
        ' and state income is 10, which the W-3 totals below sum per form.
        Dim vm As New IrsFormW2Vm(Nothing) With {.RecipientId = recipientId, .Wages = wages, .FedTax = "100", .SsWages = wages,
            .CodeA = "D", .AmtA = "500", .CodeB = "C", .AmtB = "40", .StateCode1 = state, .StateId1 = "ID-" & state, .StateWages1 = wages, .StateIncome1 = "10"}
        ' An empty result means the save raised no errors.
        Assert.Empty(vm.UpdateTaxData())
        Return vm
    End Function

    <Fact>
    Public Sub W2IsSavedReadBackAndDeleted()
        Using db As New TestDatabase()
            Dim ids = AddPayerAndRecipient(db, "111-22-3333", "Ann", "Adams")
            ' CheckAmtField turns "52,000.50" into an amount that reads back as 52000.5.
            ' CBool(CheckState.Checked) is True because Checked is 1.
            Dim vm As New IrsFormW2Vm(Nothing) With {.RecipientId = ids.Item2, .ControlNo = "C-1", .Wages = ValidationList.CheckAmtField("52,000.50"),
                .FedTax = "5000", .CodeA = "DD", .AmtA = "1200", .IsRetirementPlan = CBool(CheckState.Checked), .OtherLine1 = "UNION",
                .OtherAmtLine1 = "1,000.00", .StateCode1 = "NY", .StateId1 = "NY-1", .StateIncome1 = "250", .LocalityName1 = "ALBANY"}
            Assert.Empty(vm.UpdateTaxData())
            ' The first form of a recipient gets transaction "01".
            Assert.Equal("01", vm.TransId)

            ' RetrieveTaxData fills the shared BaseIrsFormVm.DtTax, so each check reads whatever
            ' the last retrieve loaded.
            vm.RetrieveTaxData(ids.Item2, ids.Item1, vm.TransId)
            Dim row = BaseIrsFormVm.DtTax.Rows(0)
            Assert.Equal("111-22-3333", DataEncryption.Decrypt(row("TaxId").ToString()))
            Assert.Equal(52000.5D, CDec(row("AmtWages")))
            Assert.Equal(1000D, CDec(row("OtherAmtLine1")))
            Assert.Equal({"C-1", "DD", "NY", "NY-1", "ALBANY"}, {row("ControlNo"), row("CodeA"), row("StateCode1"), row("StateId1"), row("LocalityName1")}.Select(Function(o) o.ToString()).ToArray())
            Assert.True(CBool(row("IsRetirementPlan")))
            Assert.False(CBool(row("IsStatutoryEmployee")))
            ' A property left unset is stored as NULL, not zero.
            Assert.True(IsDBNull(row("AmtSSWages")))

            vm.Delete()
            Assert.Equal(0, db.Query("SELECT COUNT(*) AS n FROM IrsFormDataW2").Rows(0)("n"))
        End Using
    End Sub

    <Fact>
    Public Sub W2GIsSavedReadBackAndDeleted()
        Using db As New TestDatabase()
            Dim ids = AddPayerAndRecipient(db, "222-33-4444", "Bo", "Baker")
            Dim vm As New IrsFormW2GVm(Nothing) With {.RecipientId = ids.Item2, .AmtReportWinnings = "1500", .DateWon = "03/14/2019",
                .WagerType = "6", .AmtFederalTax = "360", .StateName = "NY", .StateId = "NY-77", .StateWinnings = "1500", .StateTaxWithheld = "90"}
            Assert.Empty(vm.UpdateTaxData())

            vm.RetrieveTaxData(ids.Item2, ids.Item1, vm.TransId)
            Dim row = BaseIrsFormVm.DtTax.Rows(0)
            Assert.Equal(1500D, CDec(row("AmtReportWinnings")))
            ' DateWon is read back as text and parsed, so the check does not depend on the
            ' column's type.
            Assert.Equal(New Date(2019, 3, 14), CDate(row("DateWon").ToString()))
            ' Trim makes the comparison ignore any spaces around the stored text.
            Assert.Equal("6", row("WagerType").ToString().Trim())
            ' The state id is the table's StateId, which the control reads back.
            Assert.Equal("NY-77", row("StateId").ToString().Trim())
            Assert.Equal(90D, CDec(row("StateTaxWithheld")))

            vm.Delete()
            Assert.Equal(0, db.Query("SELECT COUNT(*) AS n FROM IrsFormDataW2G").Rows(0)("n"))
        End Using
    End Sub

    <Fact>
    Public Sub W2CCorrectsTheSavedW2OfItsYearAndIsReadBackAndDeleted()
        Using db As New TestDatabase()
            Dim ids = AddPayerAndRecipient(db, "333-44-5555", "Cy", "Clark")
            SaveW2(ids.Item2, "40000", "NY")
            Dim vm As New IrsFormW2CVm(Nothing) With {.RecipientId = ids.Item2}
            ' The lookup matches recipient and year. The software's tax year finds the 40000 W-2,
            ' and 2017 finds none.
            Dim reported = vm.RetrieveReportedW2(ids.Item2, CStr(BaseVm.SoftwareTaxYear))
            Assert.Equal(40000D, CDec(reported.Rows(0)("AmtWages")))
            Assert.Equal(0, vm.RetrieveReportedW2(ids.Item2, "2017").Rows.Count)

            vm.YearCorrected = CStr(BaseVm.SoftwareTaxYear)
            vm.AmtWagesReported = reported.Rows(0)("AmtWages").ToString()
            vm.AmtWagesCorrect = "42,000.00"
            vm.CodeAReported = "D"
            vm.CodeACorrect = "E"
            ' Box e passes here because a previous SSN is given. With neither, the validator
            ' reports PreviousName, as in the last validator check.
            vm.IsCorrectedSsnName = True
            vm.PreviousSsn = "333-44-5556"
            vm.StateCode1Reported = "NY"
            vm.AmtStateWages1Correct = "42000"
            Assert.Empty(New ValidatorW2C().Valid(vm))
            Assert.Empty(vm.UpdateTaxData())

            vm.RetrieveTaxData(ids.Item2, ids.Item1, vm.TransId)
            Dim row = BaseIrsFormVm.DtTax.Rows(0)
            Assert.Equal(40000D, CDec(row("AmtWagesReported")))
            Assert.Equal(42000D, CDec(row("AmtWagesCorrect")))
            Assert.Equal({"D", "E", "NY"}, {row("CodeAReported"), row("CodeACorrect"), row("StateCode1Reported")}.Select(Function(o) o.ToString().Trim()).ToArray())
            Assert.True(CBool(row("IsCorrectedSsnName")))
            ' The previous SSN is stored encrypted, like the recipient's.
            Assert.Equal("333-44-5556", DataEncryption.Decrypt(row("PreviousSSN").ToString()))

            vm.Delete()
            Assert.Equal(0, db.Query("SELECT COUNT(*) AS n FROM IrsFormDataW2c").Rows(0)("n"))
            Assert.Equal(1, db.Query("SELECT COUNT(*) AS n FROM IrsFormDataW2").Rows(0)("n"))
        End Using
    End Sub

    <Fact>
    Public Sub W3TotalsTheW2sOfItsFilingMethodAndKeepsTheEmployersBoxes()
        Using db As New TestDatabase()
            Dim ids = AddPayerAndRecipient(db, "444-55-6666", "Di", "Dunn")
            ' This adds a second recipient, Eve, under the same filer, with a plain TaxId.
            db.Execute("INSERT INTO BusinessEntity (TaxId, PersNameLast) VALUES ('x', 'Eve'); INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (" & ids.Item1 & ", last_insert_rowid());")
            Dim second = CInt(db.Query("SELECT MAX(Id) AS n FROM Recipient").Rows(0)("n"))
            SaveW2(ids.Item2, "1000.25", "NY")
            SaveW2(second, "2000.50", "CA")
            ' Dunn has 1000.25 in NY, Eve has 2000.50 in CA, and Eve has 300 in NY. Each form adds
            ' 100 federal tax, 500 under code D and 10 state tax.
            SaveW2(second, "300", "NY")
            ' The last W-2 is e-filed: paper totals leave it out, "all" takes it in.
            db.Execute("UPDATE IrsFormDataW2 SET IsEFile = 1 WHERE AmtWages = 300")

            Dim vm As New IrsFormW3Vm(Nothing)
            ' Method 1 counts the two paper W-2s: wages 1000.25 + 2000.50 = 3000.75 and federal
            ' tax 100 + 100 = 200. ControlNo is NULL because no W-3 has been saved yet.
            vm.RetrieveTaxData(ids.Item1, 1, "", "")
            Dim row = BaseIrsFormVm.DtTax.Rows(0)
            Assert.Equal(ids.Item1, CInt(row("FilerId")))
            Assert.Equal(2, CInt(row("W2Num")))
            Assert.Equal(3000.75D, CDec(row("SumWages")))
            Assert.Equal(200D, CDec(row("SumFedIncomeTWH")))
            ' Box 12a: code D counts as deferred compensation, code C does not.
            Assert.Equal(1000D, CDec(row("SumDeferred")))
            Assert.True(IsDBNull(row("ControlNo")))

            ' Method 2 takes all three forms, 3300.75. Restricting it to NY with ID-NY leaves
            ' 1000.25 + 300 = 1300.25.
            vm.RetrieveTaxData(ids.Item1, 2, "", "")
            Assert.Equal(3, CInt(BaseIrsFormVm.DtTax.Rows(0)("W2Num")))
            Assert.Equal(3300.75D, CDec(BaseIrsFormVm.DtTax.Rows(0)("SumWages")))
            vm.RetrieveTaxData(ids.Item1, 2, "NY", "ID-NY")
            Assert.Equal(1300.25D, CDec(BaseIrsFormVm.DtTax.Rows(0)("SumWages")))

            ' Row 0 is an "X" total with an empty state id, hence the double space: 3000.75 wages
            ' and 10 + 10 = 20 tax. One row per state follows, CA before NY.
            vm.RetrieveTaxStates(ids.Item1, 1)
            Dim states = vm.DtTaxStates.Rows.Cast(Of DataRow)().Select(Function(r) $"{r("Id")} {r("StateCode")} {r("StateId")} {CDec(r("StateWages"))} {CDec(r("StateTax"))}").ToArray()
            Assert.Equal({"0 X  3000.75 20", "1 CA ID-CA 2000.5 10", "2 NY ID-NY 1000.25 10"}, states)

            ' Saved for paper: the employer's boxes come back with the totals; its contact and kinds go to the employer.
            vm.RetrieveTaxData(ids.Item1, 1, "", "")
            vm.ControlNo = "W3-9"
            vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Annual_944)
            vm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.FederalGovt)
            vm.ContactPerson = "Pat Payroll"
            vm.IsThirdPartySickPay = True
            vm.IncomeBySickPay = "12.50"
            vm.Wages = "3,000.75"
            Assert.Empty(New W3Validator().Valid(vm))
            vm.UpdateTaxData()
            ' Saving twice still leaves one W-3 row, so the second save rewrites the first.
            vm.UpdateTaxData()
            Dim saved = db.Query("SELECT * FROM IrsFormDataW3")
            Assert.Equal(1, saved.Rows.Count)
            ' Choosing Annual_944 sets is944 and clears is941. FederalGovt sets isFederal.
            Assert.True(CBool(saved.Rows(0)("is944")))
            Assert.False(CBool(saved.Rows(0)("is941")))
            Assert.True(CBool(saved.Rows(0)("isFederal")))
            Assert.Equal(3000.75D, CDec(saved.Rows(0)("SumWages")))
            Dim employer = db.Query("SELECT be.CompContactName, be.CompKindOfPayer FROM Filer f JOIN BusinessEntity be ON be.Id = f.FilerEntityId").Rows(0)
            ' The contact and the kind of payer are written to the employer's BusinessEntity row,
            ' whose kind of payer becomes "944 (Annual)".
            Assert.Equal({"Pat Payroll", "944 (Annual)"}, {employer(0).ToString(), employer(1).ToString()})

            vm.RetrieveTaxData(ids.Item1, 1, "", "")
            row = BaseIrsFormVm.DtTax.Rows(0)
            Assert.Equal("W3-9", row("ControlNo").ToString())
            Assert.True(CBool(row("IsSickPay")))
            ' IncomeBySickPay "12.50" comes back as 12.5 in AmtThirdPartyIncomeTax.
            Assert.Equal(12.5D, CDec(row("AmtThirdPartyIncomeTax")))
            ' The e-file W-3 is another one, not saved yet.
            vm.RetrieveTaxData(ids.Item1, 0, "", "")
            ' Method 0 counts only the e-filed 300 W-2, and no W-3 is saved for it.
            Assert.True(IsDBNull(BaseIrsFormVm.DtTax.Rows(0)("ControlNo")))
            Assert.Equal(1, CInt(BaseIrsFormVm.DtTax.Rows(0)("W2Num")))
        End Using
    End Sub

    <Fact>
    Public Sub ValidatorsRefuseWhatTheirFormsCannotHold()
        Assert.Empty(New W2Validator().Valid(New IrsFormW2Vm(Nothing) With {.Wages = "10", .CodeA = "D", .AmtA = "1", .StateCode1 = "NY", .StateWages1 = "10"}))
        ' An empty W-2 is refused once under "Amounts", not once per box.
        Assert.Equal({"Amounts"}, New W2Validator().Valid(New IrsFormW2Vm(Nothing)).Keys.ToArray())
        ' An amount in box 12b needs its code, and a state income needs its state code.
        Assert.Equal({"CodeB"}, New W2Validator().Valid(New IrsFormW2Vm(Nothing) With {.Wages = "10", .AmtB = "5"}).Keys.ToArray())
        Assert.Equal({"StateCode1"}, New W2Validator().Valid(New IrsFormW2Vm(Nothing) With {.Wages = "10", .StateIncome1 = "5"}).Keys.ToArray())

        Assert.Empty(New ValidatorW2G().Valid(New IrsFormW2GVm(Nothing) With {.AmtReportWinnings = "600", .DateWon = "12/31/2019"}))
        Assert.Equal({"AmtReportWinnings"}, New ValidatorW2G().Valid(New IrsFormW2GVm(Nothing) With {.AmtFederalTax = "5"}).Keys.ToArray())
        ' The date is read month-first, so 31/12/2019 is refused.
        Assert.Equal({"DateWon"}, New ValidatorW2G().Valid(New IrsFormW2GVm(Nothing) With {.AmtReportWinnings = "600", .DateWon = "31/12/2019"}).Keys.ToArray())

        Assert.Equal({"KindOfEmployer"}, New W3Validator().Valid(New IrsFormW3Vm(Nothing) With {.KindOfPayer = "941 (Regular)"}).Keys.ToArray())
        Assert.Equal({"KindOfPayer"}, New W3Validator().Valid(New IrsFormW3Vm(Nothing) With {.KindOfEmployer = "None Apply"}).Keys.ToArray())
        ' With third-party sick pay checked, no kind of payer is required.
        Assert.Empty(New W3Validator().Valid(New IrsFormW3Vm(Nothing) With {.KindOfEmployer = "None Apply", .IsThirdPartySickPay = True}))

        ' A two-digit year is refused, and so is an amount with two decimal points.
        Assert.Equal({"YearCorrected"}, New ValidatorW2C().Valid(New IrsFormW2CVm(Nothing) With {.YearCorrected = "19"}).Keys.ToArray())
        Assert.Equal({"AmtWagesCorrect"}, New ValidatorW2C().Valid(New IrsFormW2CVm(Nothing) With {.YearCorrected = "2019", .AmtWagesCorrect = "1.2.3"}).Keys.ToArray())
        Assert.Equal({"PreviousName"}, New ValidatorW2C().Valid(New IrsFormW2CVm(Nothing) With {.YearCorrected = "2019", .IsCorrectedSsnName = True}).Keys.ToArray())
    End Sub
End Class
