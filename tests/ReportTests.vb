Imports System.Data.SQLite

''' <summary>Each report opened as the Reports menu opens it, read back from the viewer.</summary>
Public Class ReportTests

    <Fact>
    Public Sub MasterReportListsThePayersAndOnItsButtonTheirPayees()
        Using db As New TestDatabase()
            ' Payers and payees are inserted straight into the database before the main window
            ' starts, so the report reads rows the test already knows.
            Dim acme = AddPayer("Acme Corp", "12-3456789")
            Dim bolt = AddPayer("Bolt LLC", "98-7654321")
            AddPayee(acme, "Ann", "Avery", "111-22-3333")
            AddPayee(bolt, "Bob", "Brown", "444-55-6666")
            AddPayee(bolt, "Cy", "Cole", "777-88-9999")

            ' No answers are given; the end of the test asserts that no dialog opened.
            Using started As New StartedHost(db), dialogs As New Dialogs()
                started.Host.mnuMaster.PerformClick()
                Dim viewer = started.Host.MdiChildren.OfType(Of ReportContainer)().Single()
                ' Title reads the single label inside the viewer, which names the report being
                ' shown.
                Assert.Equal("PayerList", Title(viewer))
                Dim payers = Rows(viewer)
                Assert.Equal({"Acme Corp", "Bolt LLC"}, payers.Select(Function(r) r("P_NAME")))
                Assert.Equal({"12-3456789", "98-7654321"}, payers.Select(Function(r) r("FEDERALID")))

                ' btReport switches the viewer from the payer list to the payee list; a second
                ' click at the end returns it to the two payers.
                CType(viewer.Controls("btReport"), Button).PerformClick()
                Assert.Equal("PayeeList", Title(viewer))
                Dim payees = Rows(viewer)
                Assert.Equal({"Avery", "Brown", "Cole"}, payees.Select(Function(r) r("R_LNAME")))
                Assert.Equal({"Acme Corp", "Bolt LLC", "Bolt LLC"}, payees.Select(Function(r) r("P_NAME")))
                ' AddPayee stored the SSN encrypted, while the report shows it decrypted.
                Assert.Equal("777-88-9999", payees(2)("R_SSN"))

                CType(viewer.Controls("btReport"), Button).PerformClick()
                Assert.Equal(2, Rows(viewer).Count)
                Assert.Empty(dialogs.Texts)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub PayerRecipientReportListsEachPayerWithItsRecipients()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            Dim acme = AddPayer("Acme Corp", "12-3456789")
            AddPayer("Bolt LLC", "98-7654321")
            AddPayee(acme, "Ann", "Avery", "111-22-3333")
            AddPayee(acme, "Dee", "Dunn", "222-33-4444")

            ' OpenReport takes the menu caption and needs no main window.
            Using viewer = ReportContainer.OpenReport("Payer/Recipient Report")
                Assert.Equal("PayerInfo", Title(viewer))
                Assert.Equal("View Payer/Recipient Reports", viewer.Text)
                Dim shown = Rows(viewer)
                Assert.Equal({"Acme Corp", "Acme Corp", "Bolt LLC"}, shown.Select(Function(r) r("P_NAME")))
                ' The payer without recipients still gets one row with an empty R_SSN, because
                ' Rows turns DBNull into an empty string.
                Assert.Equal({"111-22-3333", "222-33-4444", ""}, shown.Select(Function(r) r("R_SSN")))
                Assert.Equal("12-3456789", shown(0)("FEDERALID"))
            End Using
            Assert.Empty(dialogs.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub SummaryAndTotalsOfAFormTypeListAndSumItsSavedForms()
        Using db As New TestDatabase()
            Dim acme = AddPayer("Acme Corp", "12-3456789")
            Dim bolt = AddPayer("Bolt LLC", "98-7654321")
            ' Amounts are chosen so the first payer's totals are easy to check: rents 1000.5 +
            ' 250.25 = 1250.75 and tax 100 + 20 = 120.
            Add1099Misc(AddPayee(acme, "Ann", "Avery", "111-22-3333"), 1000.5D, 100D)
            Add1099Misc(AddPayee(acme, "Dee", "Dunn", "222-33-4444"), 250.25D, 20D)
            Add1099Misc(AddPayee(bolt, "Bob", "Brown", "444-55-6666"), 75D, 0D)

            ' ChooseForm answers the form picker; Assert.Single confirms the picker was the only
            ' dialog.
            Using dialogs As New Dialogs(ChooseForm("1099-MISC")), viewer = ReportContainer.OpenReport("Summary Report")
                Assert.Equal("info99misc", Title(viewer))
                Dim shown = Rows(viewer)
                Assert.Equal({"Avery", "Dunn", "Brown"}, shown.Select(Function(r) r("R_LNAME")))
                Assert.Equal({1000.5D, 250.25D, 75D}, shown.Select(Function(r) CDec(r("AmtRent"))))
                Assert.Equal("222-33-4444", shown(1)("R_SSN"))
                Assert.Single(dialogs.Texts)
            End Using

            Using dialogs As New Dialogs(ChooseForm("1099-MISC")), viewer = ReportContainer.OpenReport("Totals Report")
                Assert.Equal("info99misctotals", Title(viewer))
                Dim shown = Rows(viewer)
                Assert.Equal({"Acme Corp", "Bolt LLC"}, shown.Select(Function(r) r("P_NAME")))
                ' FormCount counts forms per payer: two for the first, one for the second.
                Assert.Equal({2L, 1L}, shown.Select(Function(r) CLng(r("FormCount"))))
                Assert.Equal(1250.75D, CDec(shown(0)("AmtRent")))
                Assert.Equal(120D, CDec(shown(0)("AmtFederalIncomeTaxWithheld")))
                Assert.Equal("12-3456789", shown(0)("FEDERALID"))
                Assert.Single(dialogs.Texts)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ImportErrorListShowsTheRecordedErrors()
        Using db As New TestDatabase(), dialogs As New Dialogs()
            ' Two import errors are recorded directly, in the order the list must show them.
            db.Execute("INSERT INTO ExcelError (FormType, RowNumber, ColumnName, ErrorDescription) VALUES ('1099-MISC', 4, 'rtin', 'Recipient TIN is required.');
                        INSERT INTO ExcelError (FormType, RowNumber, ColumnName, ErrorDescription) VALUES ('1099-MISC', 7, 'f1', 'Rents is not a number.');")

            Using viewer = ReportContainer.OpenReport("Error")
                Assert.Equal("Import Error List", viewer.Text)
                Assert.Equal("ErrorList", Title(viewer))
                Assert.Equal({"Recipient TIN is required.", "Rents is not a number."}, Rows(viewer).Select(Function(r) r("ErrorDescription")))
            End Using
            Assert.Empty(dialogs.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub EveryReportOfAnEmptyDatabaseIsEmptyAndNoError()
        Using db As New TestDatabase()
            For Each report In {"Master Database Report", "Payer/Recipient Report", "Company/Employee Report", "Summary Report", "Totals Report", "Error"}
                ' Reports that ask for a form get 1099-INT; those that don't ask leave Texts
                ' empty, and Assert.All passes on an empty list. Any dialog that does open must be
                ' the picker titled with that report's name.
                Using dialogs As New Dialogs(ChooseForm("1099-INT")), viewer = ReportContainer.OpenReport(report)
                    Assert.Empty(Rows(viewer))
                    Assert.All(dialogs.Texts, Sub(t) Assert.StartsWith(report & ": Choose a Tax Form", t))
                End Using
            Next
        End Using
    End Sub

    ''' <summary>Answers the form picker with a form type and OK.</summary>
    Private Shared Function ChooseForm(ByVal formType As String) As Action(Of Form)
        Return Sub(f)
                   ' When the picker has no combo box, only OK is given.
                   Dim combo = Dialogs.AllControls(f).OfType(Of ComboBox)().FirstOrDefault()
                   If combo IsNot Nothing Then combo.SelectedItem = formType
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    Private Shared Function Title(ByVal viewer As ReportContainer) As String
        ' The viewer must hold exactly one label; Single throws otherwise.
        Return Dialogs.AllControls(viewer.Controls("ReportViewer1")).OfType(Of Label)().Single().Text
    End Function

    ''' <summary>The rows the viewer shows, as column name to displayed value.</summary>
    Private Shared Function Rows(ByVal viewer As ReportContainer) As List(Of Dictionary(Of String, Object))
        ' Pumps pending window messages so the viewer's grid is filled before it is read.
        Application.DoEvents()
        Dim grid = Dialogs.AllControls(viewer.Controls("ReportViewer1")).OfType(Of DataGridView)().Single()
        ' Keys are the columns' DataPropertyName, so two columns bound to the same name would make
        ' ToDictionary throw. DBNull becomes an empty string, which lets the tests compare against
        ' "".
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(row) row.Cells.Cast(Of DataGridViewCell)().
            ToDictionary(Function(c) c.OwningColumn.DataPropertyName, Function(c) If(IsDBNull(c.Value), CObj(""), c.Value))).ToList()
    End Function

    Private Shared Function Insert(ByVal sql As String, ParamArray values() As Object) As Long
        ' Values are named @p0, @p1 and so on by position; the appended last_insert_rowid makes
        ' the scalar the new row's id.
        Dim p = values.Select(Function(v, i) New SQLiteParameter("@p" & i, v)).ToArray()
        Return CLng(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, sql & "; SELECT last_insert_rowid();", p))
    End Function

    Private Shared Function AddPayer(ByVal name As String, ByVal ein As String) As Long
        ' The EIN is encrypted before insert, as it would be stored by the program.
        Dim entity = Insert("INSERT INTO BusinessEntity (EntityName1, TaxId, AddressCountryCode) VALUES (@p0, @p1, 'US')", name, DataEncryption.Encrypt(ein))
        Return Insert("INSERT INTO Filer (FilerEntityId) VALUES (@p0)", entity)
    End Function

    Private Shared Function AddPayee(ByVal filerId As Long, ByVal first As String, ByVal last As String, ByVal ssn As String) As Long
        Dim entity = Insert("INSERT INTO BusinessEntity (PersNameFirst, PersNameLast, TaxId, AddressCountryCode) VALUES (@p0, @p1, @p2, 'US')", first, last, DataEncryption.Encrypt(ssn))
        Return Insert("INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (@p0, @p1)", filerId, entity)
    End Function

    Private Shared Sub Add1099Misc(ByVal recipientId As Long, ByVal rent As Decimal, ByVal federalTax As Decimal)
        ' Each form is inserted as finished (IsFinished = 1).
        Insert("INSERT INTO IrsFormData1099Misc (RecipientId, AmtRent, AmtFederalIncomeTaxWithheld, IsFinished) VALUES (@p0, @p1, @p2, 1)", recipientId, rent, federalTax)
    End Sub
End Class
