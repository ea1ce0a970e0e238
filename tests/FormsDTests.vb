Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>1095-C and 1095-B saved and read back through their view models; the 1094-B, 1094-C and W-3C totals of a payer; their refusals.</summary>
Public Class FormsDTests

    ''' <summary>A payer (Employer Inc, EIN 12-3456789) and one recipient (SSN, first, last) of it; returns the payer's and the recipient's ids.</summary>
    Friend Shared Function AddPayerAndRecipient(ByVal db As TestDatabase, ByVal ssn As String, ByVal first As String, ByVal last As String) As Tuple(Of Integer, Integer)
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString,
            "INSERT INTO BusinessEntity (TaxId, EntityName1, AddressCountryCode, AddressCity, AddressStateOrProvince) VALUES (@Ein, 'Employer Inc', 'US', 'Albany', 'NY');
             INSERT INTO Filer (FilerEntityId) VALUES (last_insert_rowid());", {New SQLiteParameter("@Ein", DataEncryption.Encrypt("12-3456789"))})
        ' Takes MAX(Id) as the new payer's id. This assumes no Filer row is added between the
        ' insert and this query.
        Dim filerId = CInt(db.Query("SELECT MAX(Id) AS Id FROM Filer").Rows(0)("Id"))
        Return Tuple.Create(filerId, AddRecipient(db, filerId, ssn, first, last))
    End Function

    ''' <summary>Another recipient (SSN, first, last) of the payer; returns its id.</summary>
    Private Shared Function AddRecipient(ByVal db As TestDatabase, ByVal filerId As Integer, ByVal ssn As String, ByVal first As String, ByVal last As String) As Integer
        ' The recipient's entity is flagged with IsTaxIdSsn = 1. The SSN is stored encrypted, as
        ' with the payer. Its Recipient row is tied to both the payer and the new entity.
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString,
            "INSERT INTO BusinessEntity (TaxId, IsTaxIdSsn, PersNameFirst, PersNameLast, AddressCountryCode) VALUES (@Ssn, 1, @First, @Last, 'US');
             INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (@FilerId, last_insert_rowid());",
            {New SQLiteParameter("@Ssn", DataEncryption.Encrypt(ssn)), New SQLiteParameter("@First", first),
             New SQLiteParameter("@Last", last), New SQLiteParameter("@FilerId", filerId)})
        ' Returns the largest Recipient id, which is the row just inserted by the statement above.
        Return CInt(db.Query("SELECT MAX(Id) AS Id FROM Recipient").Rows(0)("Id"))
    End Function

    ''' <summary>
    ''' Builds one covered-individual line. It sets the Covered flag of each month name passed,
    ''' including "AllMonths". With no names passed, no month is checked, which the validator
    ''' refuses (see L22).
    ''' </summary>
    Private Shared Function Covered(ByVal first As String, ByVal last As String, ByVal tin As String, ByVal dob As String, ParamArray months() As String) As CoveredIndividualVm
        Dim c As New CoveredIndividualVm With {.FirstName = first, .LastName = last, .Tin = tin, .Dob = dob}
        For Each m In months
            c.Covered(m) = True
        Next
        Return c
    End Function

    <Fact>
    Public Sub Form1095CWithTwoMonthsOfCodesIsSavedAndReadBack()
        Using db As New TestDatabase()
            Dim ids = AddPayerAndRecipient(db, "111-22-3333", "Ann", "Adams")
            ' StartMonth is kept as two-digit text, as the read-back check of "01" shows.
            Dim vm As New IrsForm1095CVm(Nothing) With {.RecipientId = ids.Item2, .StartMonth = "01", .IsCoverage = True}
            ' The lower-case "1e" is accepted here and comes back as "1E", so coverage codes are
            ' stored upper-cased.
            vm.Coverage("Jan") = "1e" : vm.Coverage("Feb") = "1A"
            ' CheckAmtField turns "1,095.50" into a value that is stored as 1095.5, as the check
            ' on ContributionJan shows.
            vm.Contribution("Jan") = ValidationList.CheckAmtField("1,095.50")
            vm.Section4980h("Jan") = "2C" : vm.Section4980h("Feb") = "2F"
            vm.Covered(17) = Covered("Ann", "Adams", "111-22-3333", "", "Jan", "Feb")
            vm.Covered(18) = Covered("Bo", "Adams", "", "03/04/2015", "AllMonths")
            ' The validator must report nothing before saving, and UpdateTaxData must return no
            ' errors.
            Assert.Empty(New Validator1095C().Valid(vm))
            Assert.Empty(vm.UpdateTaxData())

            ' RetrieveTaxData fills the shared BaseIrsFormVm.DtTax table, and the checks below
            ' read its first row. Each Retrieve call replaces what an earlier one put there.
            vm.RetrieveTaxData(ids.Item2, ids.Item1, vm.TransId)
            Dim row = BaseIrsFormVm.DtTax.Rows(0)
            ' Mar was never set, so it reads back as an empty string after Trim.
            Assert.Equal({"1E", "1A", ""}, {"Jan", "Feb", "Mar"}.Select(Function(m) row("Coverage" & m).ToString().Trim()).ToArray())
            Assert.Equal({"2C", "2F"}, {"Jan", "Feb"}.Select(Function(m) row("Section4980h" & m).ToString().Trim()).ToArray())
            Assert.Equal(1095.5D, CDec(row("ContributionJan")))
            ' A month with no contribution is saved as DBNull, not 0.
            Assert.True(IsDBNull(row("ContributionFeb")))
            Assert.Equal("01", row("StartMonth").ToString())
            Assert.True(CBool(row("IsCOVERAGE")))
            ' Read(row, n) rebuilds covered-individual line n from that line's columns, such as
            ' L17_TIN.
            Dim ann = CoveredIndividualVm.Read(row, 17)
            Assert.Equal({"Ann Adams", "111-22-3333", ""}, {ann.FullName(), ann.Tin, ann.Dob})
            Assert.Equal({False, True, True, False}, {"AllMonths", "Jan", "Feb", "Mar"}.Select(Function(m) ann.Covered(m)).ToArray())
            ' The stored TIN column differs from the plain SSN, because it is kept encrypted. Read
            ' decrypts it for the check above.
            Assert.NotEqual("111-22-3333", row("L17_TIN").ToString())
            Assert.Equal("03/04/2015", CoveredIndividualVm.Read(row, 18).Dob)
            Assert.True(CoveredIndividualVm.Read(row, 19).IsEmpty())
        End Using
    End Sub

    <Fact>
    Public Sub Validator1095CRefusesMissingOrUnknownCodesAndIncompleteLines()
        Dim v As New Validator1095C()
        ' On a blank 1095-C only the missing coverage codes are refused. The result comes back as
        ' the single key "Coverage".
        Assert.Equal({"Coverage"}, v.Valid(New IrsForm1095CVm(Nothing)).Keys.ToArray())
        Dim vm As New IrsForm1095CVm(Nothing) With {.StartMonth = "13"}
        ' "1Z" is not a known coverage code. "1A" is a valid coverage code but is refused as a
        ' Section 4980H code. "abc" is not an amount, and a StartMonth of "13" is out of range.
        vm.Coverage("AllMonths") = "1Z" : vm.Section4980h("Mar") = "1A" : vm.Contribution("Jan") = "abc"
        vm.Covered(20) = Covered("", "Adams", "111-22-3333", "", "Jan")
        vm.Covered(21) = Covered("Cy", "Adams", "", "", "Jan")
        vm.Covered(22) = Covered("Di", "Adams", "111-22-3333", "")
        ' The keys are compared in order, so the validator checks the fields first and then the
        ' covered lines by number.
        Assert.Equal({"CoverageAllMonths", "Section4980hMar", "ContributionJan", "StartMonth", "L20", "L21", "L22"}, v.Valid(vm).Keys.ToArray())
    End Sub

    <Fact>
    Public Sub Form1095BIsSavedAndReadBackAndRefusedWithoutOriginOrCoveredIndividual()
        Using db As New TestDatabase()
            Dim ids = AddPayerAndRecipient(db, "111-22-3333", "Ann", "Adams")
            ' The lower-case origin "b" is stored upper-cased, as "B".
            Dim vm As New IrsForm1095BVm(Nothing) With {.RecipientId = ids.Item2, .RecipientDob = "12/31/1980", .OriginCoverage = "b",
                .EmployerName = "Works Co", .EmployerEin = "98-7654321", .EmployerCity = "Albany", .EmployerState = "NY"}
            vm.Covered(23) = Covered("Ann", "Adams", "111-22-3333", "", "AllMonths")
            Assert.Empty(New Validator1095B().Valid(vm))
            Assert.Empty(vm.UpdateTaxData())

            vm.RetrieveTaxData(ids.Item2, ids.Item1, vm.TransId)
            Dim row = BaseIrsFormVm.DtTax.Rows(0)
            Assert.Equal({"B", "Works Co", "98-7654321", "NY"}, {"OriginCoverage", "EmployerName", "EmployerEin", "EmployerState"}.Select(Function(c) row(c).ToString().Trim()).ToArray())
            ' DateText turns the stored RecipientDob value back into the MM/dd/yyyy text that was
            ' entered.
            Assert.Equal("12/31/1980", CoveredIndividualVm.DateText(row("RecipientDob")))
            Dim ann = CoveredIndividualVm.Read(row, 23)
            Assert.Equal({"Ann Adams", "111-22-3333"}, {ann.FullName(), ann.Tin})
            Assert.True(ann.Covered("AllMonths"))
            Assert.True(CoveredIndividualVm.Read(row, 40).IsEmpty())

            ' "H" is not an accepted origin, "31/12/1980" fails as a month/day date, and "12" is
            ' too short for an EIN. A form with no covered individual is refused under "Covered".
            Assert.Equal({"OriginCoverage", "RecipientDob", "EmployerEin", "Covered"},
                New Validator1095B().Valid(New IrsForm1095BVm(Nothing) With {.OriginCoverage = "H", .RecipientDob = "31/12/1980", .EmployerEin = "12"}).Keys.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub Transmittal1094BCountsThePayers1095BsOfAFilingMethodAndIsSaved()
        Using db As New TestDatabase()
            Dim ids = AddPayerAndRecipient(db, "111-22-3333", "Ann", "Adams")
            Dim vm As New IrsForm1094BVm(Nothing)
            ' RetrieveTotals returns the number of the payer's 1095-Bs that match the
            ' filing-method argument. With none saved yet it returns 0, and the validator then
            ' refuses both TotalFormCount and ContactName.
            Assert.Equal(0, vm.RetrieveTotals(ids.Item1, 2))
            Assert.Equal({"TotalFormCount", "ContactName"}, New Validator1094B().Valid(vm).Keys.ToArray())

            Dim second = AddRecipient(db, ids.Item1, "222-33-4444", "Bo", "Baker")
            For Each r In {ids.Item2, second}
                Dim b As New IrsForm1095BVm(Nothing) With {.RecipientId = r, .OriginCoverage = "A"}
                ' The result of UpdateTaxData is not checked here. Each form needs only a
                ' RecipientId and an origin to be counted.
                b.UpdateTaxData()
            Next
            ' Flagging only the second recipient's form as e-filed splits the two forms between
            ' the two filing methods.
            db.Execute("UPDATE IrsFormData1095B SET IsEFile = 1 WHERE RecipientId = " & second)
            ' A method of 2 counts both forms, while 0 and 1 each count one. The W-3C test below
            ' shows that 1 selects the form whose IsEFile was left unset.
            Assert.Equal(2, vm.RetrieveTotals(ids.Item1, 2))
            Assert.Equal(1, vm.RetrieveTotals(ids.Item1, 0))
            Assert.Equal(1, vm.RetrieveTotals(ids.Item1, 1))
            vm.ContactName = "Cy Clark" : vm.ContactPhone = "5185550100" : vm.IsCorrected = True
            Assert.Empty(New Validator1094B().Valid(vm))
            ' Saving twice leaves one 1094-B row, so a second UpdateTaxData updates the saved
            ' transmittal rather than adding another.
            vm.UpdateTaxData()
            vm.UpdateTaxData()
            Dim saved = db.Query("SELECT TotalFormCount, IsCorrected, FILING FROM IrsFormData1094B")
            Assert.Equal(1, saved.Rows.Count)
            ' The saved TotalFormCount and FILING come from the last RetrieveTotals call, which
            ' used method 1 and counted 1.
            Assert.Equal({"1", "True", "P"}, {"TotalFormCount", "IsCorrected", "FILING"}.Select(Function(c) saved.Rows(0)(c).ToString()).ToArray())
            ' Retrieving again reloads the saved contact fields and the IsCorrected flag into the
            ' view model.
            Assert.Equal(1, vm.RetrieveTotals(ids.Item1, 1))
            Assert.Equal({"Cy Clark", "5185550100"}, {vm.ContactName, vm.ContactPhone})
            Assert.True(vm.IsCorrected)
        End Using
    End Sub

    <Fact>
    Public Sub Transmittal1094CCountsThePayers1095CsAndIsSavedAndReadBack()
        Using db As New TestDatabase()
            Dim ids = AddPayerAndRecipient(db, "111-22-3333", "Ann", "Adams")
            Dim vm As New IrsForm1094CVm(Nothing)
            ' With no 1095-C saved, RetrieveTaxData returns 0 and leaves a DtTax row whose Id is
            ' DBNull, meaning no 1094-C is stored yet.
            Assert.Equal(0, vm.RetrieveTaxData(ids.Item1))
            Assert.True(IsDBNull(BaseIrsFormVm.DtTax.Rows(0)("Id")))

            Dim c As New IrsForm1095CVm(Nothing) With {.RecipientId = ids.Item2}
            c.Coverage("AllMonths") = "1E"
            ' A 1095-C with only an all-months coverage code is enough to be counted.
            c.UpdateTaxData()
            Assert.Equal(1, vm.RetrieveTaxData(ids.Item1))
            vm.ContactFirstName = "Cy" : vm.ContactLastName = "Clark" : vm.ContactPhone = "5185550100"
            vm.IsAuthoritative = True : vm.TotalFormForAle = "1" : vm.IsMemberAleGroup = True : vm.Is98Percent = True
            vm.EssentialOffer("AllMonths") = True : vm.FullTimeCount("Jan") = "12" : vm.TotalCount("Jan") = "15"
            vm.MemberName(36) = "Sister Co" : vm.MemberEin(36) = "98-7654321"
            Assert.Empty(New Validator1094C().Valid(vm))
            vm.UpdateTaxData()

            ' Reading back after saving returns the count again. TotalFormCount is stored as "1".
            Assert.Equal(1, vm.RetrieveTaxData(ids.Item1))
            Dim row = BaseIrsFormVm.DtTax.Rows(0)
            Assert.Equal({"Cy", "Clark", "1", "1", "12", "15", "Sister Co", "98-7654321", "P"},
                {"FilerContactFirstName", "FilerContactLastName", "TotalFormCount", "TotalFormForALE", "P3JanSection4980hCount", "P3JanALEmemberCount",
                 "P4L36Name", "P4L36EIN", "FILING"}.Select(Function(col) row(col).ToString().Trim()).ToArray())
            Assert.True(CBool(row("P3AllMonthsEssentialOffer")) AndAlso CBool(row("IsAuthoritative")) AndAlso CBool(row("Is98percent")))
            ' Only AllMonths was offered, so the per-month Jan flag stays False.
            Assert.False(CBool(row("P3JanEssentialOffer")))
            ' The contact phone is saved on the payer's row in DtFiler, not in the 1094-C row.
            Assert.Equal("5185550100", BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString())
            Assert.Equal(1, db.Query("SELECT COUNT(*) AS n FROM IrsFormData1094C").Rows(0)("n"))

            vm.MemberEin(37) = "12" : vm.FullTimeCount("Feb") = "many" : vm.ContactLastName = ""
            Assert.Equal({"ContactName", "Part3Feb", "MemberEin37"}, New Validator1094C().Valid(vm).Keys.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub TransmittalW3CTotalsThePayersW2CsOfAFilingMethod()
        Using db As New TestDatabase()
            Dim ids = AddPayerAndRecipient(db, "111-22-3333", "Ann", "Adams")
            Dim vm As New IrsFormW3CVm(Nothing)
            ' With no W-2c saved the totals are 0, and the validator refuses W2cNum, ContactPerson
            ' and PhoneNum.
            Assert.Equal(0, vm.RetrieveTotals(ids.Item1, 2))
            Assert.Equal({"W2cNum", "ContactPerson", "PhoneNum"}, New ValidatorW3C().Valid(vm).Keys.ToArray())

            Dim second = AddRecipient(db, ids.Item1, "222-33-4444", "Bo", "Baker")
            ' For method 2, wages reported are 1000 + 500 = 1500 and correct wages are 1200 + 400
            ' = 1600. Only the code D amount of 50 counts toward SumAmtDeferredCorrect (code C's 7
            ' does not). State wages are 300 + 20 = 320.
            Dim w2cs = {New IrsFormW2CVm(Nothing) With {.RecipientId = ids.Item2, .YearCorrected = "2018", .AmtWagesReported = "1000", .AmtWagesCorrect = "1200",
                            .CodeACorrect = "D", .AmtACorrect = "50", .CodeBCorrect = "C", .AmtBCorrect = "7", .AmtStateWages1Correct = "300", .AmtStateWages2Correct = "20"},
                        New IrsFormW2CVm(Nothing) With {.RecipientId = second, .YearCorrected = "2018", .AmtWagesReported = "500", .AmtWagesCorrect = "400", .AmtSSTWHCorrect = "31"}}
            For Each w In w2cs
                Assert.Empty(w.UpdateTaxData())
            Next
            ' The second W-2c is flagged as e-filed.
            db.Execute("UPDATE IrsFormDataW2c SET IsEFile = 1 WHERE RecipientId = " & second)

            Assert.Equal(2, vm.RetrieveTotals(ids.Item1, 2))
            Dim row = BaseIrsFormVm.DtTax.Rows(0)
            Assert.Equal({1500D, 1600D, 31D, 50D, 320D}, {"SumAmtWagesReported", "SumAmtWagesCorrect", "SumAmtSSTWHCorrect", "SumAmtDeferredCorrect", "SumAmtStateWagesCorrect"}.Select(Function(c) CDec(row(c))).ToArray())
            Assert.Equal("2018", row("YearCorrected").ToString())
            ' Method 1 counts one W-2c whose correct wages are 1200, which is the first
            ' recipient's form, the one not flagged IsEFile.
            Assert.Equal(1, vm.RetrieveTotals(ids.Item1, 1))
            Assert.Equal(1200D, CDec(BaseIrsFormVm.DtTax.Rows(0)("SumAmtWagesCorrect")))
            Assert.Equal(1, vm.RetrieveTotals(ids.Item1, 0))

            vm.ContactPerson = "Cy Clark" : vm.PhoneNum = "5185550100" : vm.Email = "cy@example.com"
            Assert.Empty(New ValidatorW3C().Valid(vm))
            vm.UpdateTaxData()
            ' Retrieving the totals again reloads the saved contact, phone and email into the view
            ' model.
            vm.RetrieveTotals(ids.Item1, 2)
            Assert.Equal({"Cy Clark", "5185550100", "cy@example.com"}, {vm.ContactPerson, vm.PhoneNum, vm.Email})
        End Using
    End Sub
End Class
