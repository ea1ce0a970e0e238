Imports System.Data.SQLite
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>A form saved, read, edited and deleted through its view model; the data-entry window's lists.</summary>
Public Class FormsCoreTests

    ''' <summary>A payer and its recipients (TIN, first, last, company); returns the payer's id and the recipients' ids.</summary>
    Private Shared Function AddPayer(ParamArray recipients()() As String) As Tuple(Of Integer, List(Of Integer))
        ' The payer's TIN and name go into the entity, with "Payer Inc" in EntityName2. The Filer
        ' row takes no filer id. Each recipient row is then linked to the filer's id.
        Dim filerId = CInt(AddEntityAndRow("Filer", "FilerEntityId", "", {"12-3456789", "", "", "Payer Inc"}))
        Dim ids = recipients.Select(Function(r) CInt(AddEntityAndRow("Recipient", "RecipientEntityId", ", FilerId", r, filerId))).ToList()
        Return Tuple.Create(filerId, ids)
    End Function

    Private Shared Function AddEntityAndRow(table As String, entityColumn As String, extraColumn As String, r As String(), Optional filerId As Integer = 0) As Object
        Dim p = {New SQLiteParameter("@TaxId", DataEncryption.Encrypt(r(0))), New SQLiteParameter("@First", r(1)),
                 New SQLiteParameter("@Last", r(2)), New SQLiteParameter("@Company", r(3)), New SQLiteParameter("@FilerId", filerId)}
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "INSERT INTO BusinessEntity (TaxId, PersNameFirst, PersNameLast, EntityName2, AddressCountryCode) VALUES (@TaxId, @First, @Last, @Company, 'US')", p)
        Dim sql = $"INSERT INTO {table} ({entityColumn}{extraColumn}) VALUES ((SELECT MAX(Id) FROM BusinessEntity){If(extraColumn = "", "", ", @FilerId")}); SELECT last_insert_rowid();"
        Return DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, sql, p)
    End Function

    <Fact>
    Public Sub Form1099IntIsSavedReadBackEditedAndDeleted()
        Using db As New TestDatabase()
            Dim payer = AddPayer({"111-22-3333", "Ann", "Adams", ""})
            Dim recipientId = payer.Item2(0)
            ' "1,234.50" goes through CheckAmtField and reads back as 1234.5.
            Dim vm As New IrsForm1099IntVm(Nothing) With {.RecipientId = recipientId, .CurrFilerId = payer.Item1, .AccountNumber = "AC1",
                .InterestIncome = ValidationList.CheckAmtField("1,234.50"), .FederalIncome = "100", .State1 = "NY", .StateTaxWithheld1 = "12.34"}
            Assert.Empty(vm.UpdateTaxData())
            Dim trans = vm.TransId
            Assert.Equal("01", trans)

            vm.RetrieveTaxData(recipientId, payer.Item1, trans)
            Dim row = BaseIrsFormVm.DtTax.Rows(0)
            Assert.Equal(recipientId, CInt(row("RecipientId")))
            Assert.Equal("111-22-3333", DataEncryption.Decrypt(row("TaxId").ToString()))
            Assert.Equal(1234.5D, CDec(row("InterestIncome")))
            Assert.Equal(100D, CDec(row("FederalIncome")))
            Assert.Equal(12.34D, CDec(row("StateTaxWithheld1")))
            ' An interest box left unset reads back as NULL.
            Assert.True(IsDBNull(row("EarlyWithdrawal")))
            Assert.Equal("AC1", row("AccountNumber").ToString())

            vm.InterestIncome = "2000"
            vm.UpdateTaxData()
            Assert.Equal(trans, vm.TransId)
            ' Saving again after an edit keeps transaction "01" and updates the same row instead
            ' of adding one.
            Assert.Equal(1, db.Query("SELECT COUNT(*) AS n FROM IrsFormData1099Int").Rows(0)("n"))
            vm.RetrieveTaxData(recipientId, payer.Item1, trans)
            Assert.Equal(2000D, CDec(BaseIrsFormVm.DtTax.Rows(0)("InterestIncome")))

            ' A second form for the same recipient gets the next transaction; deleting the first leaves it.
            Dim second As New IrsForm1099IntVm(Nothing) With {.RecipientId = recipientId, .InterestIncome = "5"}
            ' The second form gets "02" without CurrFilerId being set.
            second.UpdateTaxData()
            Assert.Equal("02", second.TransId)
            vm.Delete()
            ' Delete clears TransId. The remaining row's ClientId holds the other form's
            ' transaction.
            Assert.Equal("", vm.TransId)
            Dim left = db.Query("SELECT ClientId, InterestIncome FROM IrsFormData1099Int")
            Assert.Equal(1, left.Rows.Count)
            Assert.Equal("02", left.Rows(0)("ClientId").ToString())
        End Using
    End Sub

    <Fact>
    Public Sub Validator1099IntRefusesBadAmountsMissingAmountsAndStatelessTax()
        Dim v As New Validator1099Int()
        Assert.Empty(v.Valid(New IrsForm1099IntVm(Nothing) With {.InterestIncome = "10.5", .State1 = "NY", .StateTaxWithheld1 = "1"}))
        Assert.Equal({"Amounts"}, v.Valid(New IrsForm1099IntVm(Nothing)).Keys.ToArray())
        ' A malformed amount is reported under its own field, not under "Amounts".
        Assert.Equal({"InterestIncome"}, v.Valid(New IrsForm1099IntVm(Nothing) With {.InterestIncome = "12.3.4", .FederalIncome = "1"}).Keys.ToArray())
        Assert.Equal({"State1"}, v.Valid(New IrsForm1099IntVm(Nothing) With {.InterestIncome = "1", .StateTaxWithheld1 = "1"}).Keys.ToArray())
        ' A five-digit routing number is refused.
        Assert.Equal({"PayerRtn"}, v.Valid(New IrsForm1099IntVm(Nothing) With {.InterestIncome = "1", .PayerRtn = "12345"}).Keys.ToArray())
    End Sub

    Private Shared Function Grid(ParamArray columns() As String) As DataGridView
        ' DataPropertyName lets a data source fill each column by name. Turning off
        ' AllowUserToAddRows keeps a blank new-row line out of the row counts.
        Dim g As New DataGridView With {.AllowUserToAddRows = False}
        For Each c In columns
            g.Columns.Add(New DataGridViewTextBoxColumn With {.Name = c, .DataPropertyName = c})
        Next
        Return g
    End Function

    Private Shared Function Column(ByVal g As DataGridView, ByVal name As String) As String()
        Return g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(name).Value)).ToArray()
    End Function

    <Fact>
    Public Sub DataListListsFollowSearchTextSortColumnAndFilingMethod()
        ' Putting the grids on a form gives them a binding context, without which a bound
        ' DataGridView shows no rows.
        Using db As New TestDatabase(), f As New Form()
            Dim payer = AddPayer({"333-00-0001", "Cy", "Clark", ""}, {"222-00-0002", "Bo", "Baker", ""}, {"111-00-0003", "Al", "Adams", ""}, {"444-00-0004", "", "", "Zeta Corp"})
            ' Baker gets a 1099-INT, so Baker is listed as ready and not as not-ready.
            Dim baker As New IrsForm1099IntVm(Nothing) With {.RecipientId = payer.Item2(1), .InterestIncome = "1"}
            baker.UpdateTaxData()
            Dim notReady = Grid("Id", "RecipientTIN", "RecipientFirstName", "RecipientLastName", "RecipientCompanyName", "RecipId")
            Dim ready = Grid("Id", "RecipientTIN", "RecipientFirstName", "RecipientLastName", "RecipientCompanyName", "ClientId")
            f.Controls.AddRange({notReady, ready})
            Dim vm As New DataListVm(IrsFormType._1099int)

            ' Sort 3 orders by last name: Zeta Corp's blank name comes first, then Adams and
            ' Clark, with Baker left out. Sort 1 orders by TIN: 111, 333, 444.
            vm.PopulateNotFillRecipients(payer.Item1, notReady, 3)
            Assert.Equal({"", "Adams", "Clark"}, Column(notReady, "RecipientLastName"))
            vm.PopulateNotFillRecipients(payer.Item1, notReady, 1)
            Assert.Equal({"111-00-0003", "333-00-0001", "444-00-0004"}, Column(notReady, "RecipientTIN"))
            ' The search finds "zet" in the company name regardless of case, and "-0001" inside a
            ' TIN, so the TINs are searched after decryption.
            vm.PopulateNotFillRecipientsChange(payer.Item1, notReady, "zet", 1)
            Assert.Equal({"Zeta Corp"}, Column(notReady, "RecipientCompanyName"))
            vm.PopulateNotFillRecipientsChange(payer.Item1, notReady, "-0001", 1)
            Assert.Equal({"Clark"}, Column(notReady, "RecipientLastName"))

            vm.PopulateFilledRecipients(payer.Item1, ready, 2, "RecipientLastName")
            Assert.Equal({"Baker"}, Column(ready, "RecipientLastName"))
            Assert.Equal({"01"}, Column(ready, "ClientId"))
            ' The first cell holds the recipient id, and ClientId holds the transaction "01".
            Assert.Equal(payer.Item2(1), CInt(ready.Rows(0).Cells(0).Value))
            vm.PopulateFilledRecipients(payer.Item1, ready, 1, "")
            Assert.Equal(1, ready.Rows.Count)
            ' The new form is listed for methods 2 and 1 but not for method 0.
            vm.PopulateFilledRecipients(payer.Item1, ready, 0, "")
            Assert.Equal(0, ready.Rows.Count)

            Dim count1 As New Label(), count2 As New Label()
            ' With -1, the three recipients without a form are listed. The ready grid still holds
            ' the zero rows from method 0, and SetRecordCount writes each grid's row count to its
            ' label.
            vm.PopulateNotFillRecipients(payer.Item1, notReady, -1)
            vm.SetRecordCount(notReady, count1, ready, count2)
            Assert.Equal({"Records: 3", "Records: 0"}, {count1.Text, count2.Text})
        End Using
    End Sub
End Class
