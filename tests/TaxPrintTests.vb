Imports System.IO
Imports System.Threading

''' <summary>
''' The print screen as the program opens it, on forms the test saves. A printed job goes
''' to the default printer: a cups-pdf queue (.ci/run) writes it as a PDF in ~/PDF, read back with
''' pdftotext.
''' </summary>
Public Class TaxPrintTests

    ''' <summary>
    ''' Wraps the encrypted TIN in single quotes so it can be spliced into the INSERT text as an SQL
    ''' string literal. The stored TaxId is the encrypted form, yet later asserts look for the plain
    ''' digits, such as "123-45-6789 " in a list row and "*******6789" on a masked print.
    ''' </summary>
    Private Shared Function Tin(ByVal value As String) As String
        Return "'" & DataEncryption.Encrypt(value) & "'"
    End Function

    ''' <summary>The payer's name, made unique per test so that the test knows its own printed job.</summary>
    Private Shared PayerName As String

    ''' <summary>
    ''' Payer 7 (PayerName) with John Smith (101) and Mary Jones (102). The name ends in digits: the
    ''' PDF's text turns letter pairs such as ff and fi into ligatures.
    ''' </summary>
    Private Shared Sub SavePayer(ByVal db As TestDatabase)
        ' The And with &H7FFFFFFF clears the sign bit, so the suffix is always a non-negative run
        ' of digits with no minus sign. For example, a hash of -5 becomes 2147483643.
        PayerName = "Acme Savings Bank " & (Guid.NewGuid().GetHashCode() And &H7FFFFFFF).ToString()
        ' Entity 1 is the payer, entities 2 and 3 are the two people, filer 7 points at entity 1,
        ' and recipients 101 and 102 belong to filer 7 with entities 2 and 3. Every later insert
        ' keys its forms on 101 and 102.
        db.Execute("INSERT INTO BusinessEntity (Id, EntityName1, TaxId, AddressCity, AddressStateOrProvince, AddressPostalCode, CompContactName)
                VALUES (1, '" & PayerName & "', " & Tin("12-3456789") & ", 'Springfield', 'IL', '62701', 'Ann Lee');
            INSERT INTO BusinessEntity (Id, PersNameFirst, PersNameLast, TaxId, AddressCountryCode) VALUES (2, 'John', 'Smith', " & Tin("123-45-6789") & ", 'US');
            INSERT INTO BusinessEntity (Id, PersNameFirst, PersNameLast, TaxId, AddressCountryCode) VALUES (3, 'Mary', 'Jones', " & Tin("987-65-4321") & ", 'US');
            INSERT INTO Filer (Id, FilerEntityId) VALUES (7, 1);
            INSERT INTO Recipient (Id, FilerId, RecipientEntityId) VALUES (101, 7, 2), (102, 7, 3);")
    End Sub

    ''' <summary>
    ''' Both 1099-INT rows are finished and carry client 01. With printed = 0 both land in the
    ''' not-printed list; with 1 both land in the printed list. The sums the totals tests expect
    ''' come from here: interest 1,250.75 + 310.40 = 1,561.15, and federal tax 125.50 + 0 = 125.50.
    ''' </summary>
    Private Shared Sub SaveInterest(ByVal db As TestDatabase, Optional ByVal printed As Integer = 0)
        SavePayer(db)
        db.Execute("INSERT INTO IrsFormData1099Int (RecipientId, InterestIncome, FederalIncome, ClientId, IsFinished, IsPrinted)
            VALUES (101, 1250.75, 125.5, '01', 1, " & printed & "), (102, 310.4, 0, '01', 1, " & printed & ");")
    End Sub

    ''' <summary>Print Forms > Print Tax Forms in the started main window, then the payer and the form chosen.</summary>
    Private Shared Function OpenPrintScreen(ByVal started As StartedHost, ByVal formName As String) As TaxPrint
        ' The screen is opened through the menu, as a user would open it. Each DoEvents lets the
        ' screen's load and change handlers run before the next control is read.
        started.Host.mnuTaxPrint.PerformClick()
        Application.DoEvents()
        ' Single throws unless exactly one TaxPrint child is open. A test that reopens the screen
        ' therefore closes the old one first.
        Dim screen = started.Host.MdiChildren.OfType(Of TaxPrint)().Single()
        ' Index 1 is taken as the payer the test saved. Choosing the payer before the form lets
        ' the form choice fill the lists for that payer.
        screen.cboPayer.SelectedIndex = 1
        Application.DoEvents()
        ' FindStringExact returns -1 when the name is absent, which leaves no form chosen and the
        ' lists empty.
        screen.cboTaxForm.SelectedIndex = screen.cboTaxForm.FindStringExact(formName)
        Application.DoEvents()
        Return screen
    End Function

    ''' <summary>
    ''' The lists hold DataRowView items, and each row's text is read from its Display column.
    ''' </summary>
    Private Shared Function Rows(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of DataRowView)().Select(Function(r) r("Display").ToString()).ToArray()
    End Function

    ''' <summary>Clicks an enabled button: the screen's MDI parent is never shown here, so PerformClick would not click.</summary>
    Private Shared Sub Click(ByVal button As Button)
        ' OnClick raises Click without checking Enabled, so this assert keeps each test to clicks
        ' a user could make.
        Assert.True(button.Enabled, button.Name & " is disabled")
        ' OnClick is protected, so it is reached through reflection.
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Marks every row selected, one at a time.
    ''' </summary>
    Private Shared Sub SelectAll(ByVal list As ListBox)
        For i = 0 To list.Items.Count - 1
            list.SetSelected(i, True)
        Next
    End Sub

    ''' <summary>
    ''' Each of the seven copy boxes ends up checked only if it was passed in. Passing none clears
    ''' them all, which the refusal test relies on.
    ''' </summary>
    Private Shared Sub TickCopies(ByVal screen As TaxPrint, ByVal ParamArray copies As CheckBox())
        For Each c In {screen.chkA, screen.chkB, screen.chkC, screen.chkD, screen.chk1, screen.chk2, screen.chkB2}
            c.CheckState = If(copies.Contains(c), CheckState.Checked, CheckState.Unchecked)
        Next
    End Sub

    Private Shared ReadOnly PdfFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>
    ''' The text of the PDF the printer wrote since the given time for this test's payer (other
    ''' programs may print to the same folder meanwhile); the file is then removed.
    ''' </summary>
    Private Shared Function PrintedText(ByVal since As DateTime) As String
        ' Polls up to 120 times, 500 ms apart, so about a minute plus conversion time, while the
        ' print queue turns the job into a file.
        For i = 1 To 120
            If Directory.Exists(PdfFolder) Then
                ' Only PDFs written at or after the click are read. The one-second margin allows
                ' for the file system's timestamp resolution.
                For Each f In New DirectoryInfo(PdfFolder).GetFiles("*.pdf").Where(Function(p) p.LastWriteTimeUtc >= since.AddSeconds(-1))
                    ' Gives the queue a moment to finish writing a file it has only just created.
                    Thread.Sleep(300)
                    Dim text As String
                    ' The "-" sends pdftotext's output to stdout, and -layout keeps table columns
                    ' on one line. UseShellExecute must be False for the redirect to work.
                    Using p = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & f.FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                        text = p.StandardOutput.ReadToEnd()
                    End Using
                    ' A PDF without this test's payer name belongs to some other job and is left
                    ' in place.
                    If text.Contains(PayerName) Then
                        f.Delete()
                        Return text
                    End If
                Next
            End If
            Thread.Sleep(500)
        Next
        ' On timeout the text is empty, so the caller's Contains asserts fail.
        Return ""
    End Function

    <Fact>
    Public Sub NotPrintedListHoldsThePayersInterestForms()
        Using db As New TestDatabase(), started As New StartedHost(db), dialogs As New Dialogs()
            SaveInterest(db)
            ' Marking Jones printed splits the two forms across the two lists.
            db.Execute("UPDATE IrsFormData1099Int SET IsPrinted = 1 WHERE RecipientId = 102;")
            Dim screen = OpenPrintScreen(started, "1099-INT")
            ' The row carrying Smith's TIN is mapped to "Smith", so the assert does not depend on
            ' the rest of the row's text and still demands exactly one unprinted row.
            Assert.Equal({"Smith"}, Rows(screen.lstPayees).Select(Function(r) If(r.Contains("123-45-6789 "), "Smith", r)))
            ' The printed row ends with the client id 01.
            Assert.Single(Rows(screen.lstPrinted), Function(r) r.Contains("Jones, Mary") AndAlso r.EndsWith("01"))
        End Using
    End Sub

    <Fact>
    Public Sub PrintOfCopyBPrintsBothFormsAmountsAndMovesThemToThePrintedList()
        Using db As New TestDatabase(), started As New StartedHost(db), dialogs As New Dialogs(DialogResult.OK, DialogResult.OK)
            SaveInterest(db)
            Dim screen = OpenPrintScreen(started, "1099-INT")
            SelectAll(screen.lstPayees)
            TickCopies(screen, screen.chkB)
            ' Taken before the click, so PrintedText ignores PDFs that already existed.
            Dim since = DateTime.UtcNow
            Click(screen.cmdPrint)

            Dim text = PrintedText(since)
            ' The amounts print with a thousands separator and two decimals: 1250.75 becomes
            ' 1,250.75 and 310.4 becomes 310.40.
            Assert.Contains("1,250.75", text)
            Assert.Contains("310.40", text)
            Assert.Contains("Smith, John", text)
            ' The dialog texts are kept in the order shown, and the first one is checked here.
            Assert.StartsWith("Print:", dialogs.Texts(0))
            Assert.Empty(Rows(screen.lstPayees))
            Assert.Equal(2, screen.lstPrinted.Items.Count)
            ' COUNT(*) comes back as a Long, hence 2L.
            Assert.Equal(2L, db.Query("SELECT COUNT(*) AS n FROM IrsFormData1099Int WHERE IsPrinted = 1").Rows(0)("n"))
        End Using
    End Sub

    <Fact>
    Public Sub MaskingShowsOnlyTheLastFourDigitsOfTheRecipientsTinOnCopyB()
        Using db As New TestDatabase(), started As New StartedHost(db), dialogs As New Dialogs(DialogResult.OK, DialogResult.OK)
            SaveInterest(db)
            Dim screen = OpenPrintScreen(started, "1099-INT")
            screen.lstPayees.SetSelected(0, True)
            TickCopies(screen, screen.chkB)
            ' optYes turns on TIN masking for the recipient's copy.
            screen.optYes.Checked = True
            Dim since = DateTime.UtcNow
            Click(screen.cmdPrint)

            Dim text = PrintedText(since)
            Assert.Contains("*******6789", text)
            Assert.DoesNotContain("123-45-6789", text)
        End Using
    End Sub

    <Fact>
    Public Sub TotalsOnCopyCSumTheSelectedForms()
        Using db As New TestDatabase(), started As New StartedHost(db), dialogs As New Dialogs(DialogResult.OK, DialogResult.OK)
            SaveInterest(db)
            Dim screen = OpenPrintScreen(started, "1099-INT")
            SelectAll(screen.lstPayees)
            TickCopies(screen, screen.chkC)
            ' With totals on, the print adds a TOTALS line: 1,250.75 + 310.40 = 1,561.15.
            screen.chkTotal.CheckState = CheckState.Checked
            Dim since = DateTime.UtcNow
            Click(screen.cmdPrint)

            Dim text = PrintedText(since)
            Assert.Contains("TOTALS", text)
            Assert.Contains("1,561.15", text)
            ' Printing copy C also flags both forms as printed.
            Assert.Equal(2L, db.Query("SELECT COUNT(*) AS n FROM IrsFormData1099Int WHERE IsPrinted = 1").Rows(0)("n"))
        End Using
    End Sub

    <Fact>
    Public Sub SavedAlignmentIsShownWhenTheFormIsChosenAgain()
        Using db As New TestDatabase(), started As New StartedHost(db), dialogs As New Dialogs()
            SaveInterest(db)
            Dim screen = OpenPrintScreen(started, "1099-INT")
            screen.cboLineUpDown.SelectedItem = "0.50 Line Down"
            screen.cboLeftRight.SelectedItem = "0.25 Column Right"
            ' cmdAlign stores the chosen offsets, and the text boxes show the values the screen
            ' derives from the two choices.
            Click(screen.cmdAlign)
            Assert.Equal("10", screen.txtTwipUpDown1.Text)
            ' The screen is closed and reopened, so the asserts below read the offsets back from
            ' storage rather than from controls that still hold them.
            screen.Close()

            screen = OpenPrintScreen(started, "1099-INT")
            Assert.Equal("0.50 Line Down", screen.cboLineUpDown.Text)
            Assert.Equal("0.25 Column Right", screen.cboLeftRight.Text)
            Assert.Equal("3", screen.txtTwipLeftRight.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UpMovesOnePrintedFormBack()
        Using db As New TestDatabase(), started As New StartedHost(db), dialogs As New Dialogs()
            SaveInterest(db, printed:=1)
            Dim screen = OpenPrintScreen(started, "1099-INT")
            ' The index is looked up rather than assumed, since the list's order is not fixed by
            ' the test.
            Dim jones = Rows(screen.lstPrinted).ToList().FindIndex(Function(r) r.Contains("Jones"))
            screen.lstPrinted.SetSelected(jones, True)
            Click(screen.cmdUp)

            Assert.Single(Rows(screen.lstPayees), Function(r) r.Contains("Jones"))
            Assert.Single(Rows(screen.lstPrinted), Function(r) r.Contains("Smith"))
            ' IsPrinted is read back as a Boolean, so it is compared with False.
            Assert.Equal(False, db.Query("SELECT IsPrinted FROM IrsFormData1099Int WHERE RecipientId = 102").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub ViewShowsThePreviewAndLeavesTheFormNotPrinted()
        Using db As New TestDatabase(), started As New StartedHost(db), dialogs As New Dialogs()
            SaveInterest(db)
            Dim screen = OpenPrintScreen(started, "1099-INT")
            screen.lstPayees.SetSelected(0, True)
            TickCopies(screen, screen.chkB)
            ' View raises a preview dialog and does not print.
            Click(screen.btCallView)

            Assert.Single(dialogs.Texts, Function(t) t.StartsWith("Print preview - Form 1099-INT Copy B"))
            ' Both forms remain not printed.
            Assert.Equal(2, screen.lstPayees.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub PrintRefusesWithoutACopyOrAForm()
        Using db As New TestDatabase(), started As New StartedHost(db), dialogs As New Dialogs()
            SaveInterest(db)
            Dim screen = OpenPrintScreen(started, "1099-INT")
            screen.lstPayees.SetSelected(0, True)
            ' No copy is ticked.
            TickCopies(screen)
            Click(screen.cmdPrint)
            Assert.Contains(dialogs.Texts, Function(t) t.Contains("Please select Copy option to print."))

            ' Clearing the form and putting the prompt text back, then choosing the payer again,
            ' leaves the screen with a payer and no form.
            screen.cboTaxForm.SelectedIndex = -1
            screen.cboTaxForm.Text = New PrintTaxForms().SelectTaxForm
            screen.cboPayer.SelectedIndex = 1
            Application.DoEvents()
            Assert.Empty(Rows(screen.lstPayees))
            Assert.False(screen.cmdPrint.Enabled)
            Assert.Equal(0L, db.Query("SELECT COUNT(*) AS n FROM IrsFormData1099Int WHERE IsPrinted = 1").Rows(0)("n"))
        End Using
    End Sub

    <Fact>
    Public Sub W3SummaryTotalsThePayersPrintedW2s()
        Using db As New TestDatabase(), started As New StartedHost(db), dialogs As New Dialogs(DialogResult.OK, DialogResult.OK, DialogResult.OK)
            ' Update runs on the test database before the W-2 rows are inserted.
            Call New DbUpdateVm().Update()
            SavePayer(db)
            ' The sums expected below come from these rows: wages 40,000 + 25,000.50 = 65,000.50,
            ' federal tax 4,000 + 2,500 = 6,500.00, and state tax 1,200 + 800 = 2,000.00. Mary's
            ' address is moved to CA.
            db.Execute("INSERT INTO IrsFormDataW2 (RecipientId, AmtWages, AmtFedIncomeTWH, AmtSSWages, AmtStateIncome1, ClientId, IsFinished, IsPrinted)
                VALUES (101, 40000, 4000, 40000, 1200, '01', 1, 1), (102, 25000.5, 2500, 25000.5, 800, '01', 1, 1);
                UPDATE BusinessEntity SET AddressCountryCode = 'CA' WHERE Id = 3;")
            Dim screen = OpenPrintScreen(started, "W-3")
            Assert.Equal("2", screen.txtCount.Text)
            Assert.Equal("65,000.50", screen.txtAmt.Text)
            Assert.Equal("6,500.00", screen.txtFedTax.Text)

            Dim since = DateTime.UtcNow
            Click(screen.cmdPrint)
            Dim text = PrintedText(since)
            Assert.Contains("65,000.50", text)
            Assert.Contains("6,500.00", text)
            ' Box 17 sums the first state's income tax; no W-2 has a second state. Mary Jones, in
            ' Canada, counts too, though lkupCountry lists only the US.
            Assert.Contains("2,000.00", text)
            Assert.Contains(PayerName, text)

            ' The W-3 of NY alone takes only the slots that name NY: John's NJ tax stays out.
            db.Execute("UPDATE IrsFormDataW2 SET StateCode1 = 'NY', StateCode2 = 'NJ', AmtStateIncome2 = 300 WHERE RecipientId = 101;")
            ' Going through index 0 forces a fresh selection change, so W-3 reloads the W-2 rows
            ' just updated.
            screen.cboTaxForm.SelectedIndex = 0
            screen.cboTaxForm.SelectedIndex = screen.cboTaxForm.FindStringExact("W-3")
            ' Only John's first state slot names NY, which gives 1,200.00. Adding his NJ slot
            ' would have given 1,500.00. Mary's W-2 names no state, so it is left out.
            screen.cboState.SelectedIndex = screen.cboState.FindStringExact("NY")
            Application.DoEvents()
            since = DateTime.UtcNow
            Click(screen.cmdPrint)
            text = PrintedText(since)
            Assert.Contains("1,200.00", text)
            Assert.DoesNotContain("1,500.00", text)
        End Using
    End Sub

    <Fact>
    Public Sub Form1096SummaryTotalsThePayersInterestForms()
        Using db As New TestDatabase(), started As New StartedHost(db), dialogs As New Dialogs(DialogResult.OK, DialogResult.OK)
            SaveInterest(db, printed:=1)
            Dim screen = OpenPrintScreen(started, "1099-INT")
            ' Checking the 1096 summary fills its counters from the printed forms: 2 forms,
            ' 1,250.75 + 310.40 = 1,561.15, and 125.50 + 0 = 125.50.
            screen.opt1096.CheckState = CheckState.Checked
            Application.DoEvents()
            Assert.Equal("2", screen.txtCount.Text)
            Assert.Equal("1,561.15", screen.txtAmt.Text)
            Assert.Equal("125.50", screen.txtFedTax.Text)

            Dim since = DateTime.UtcNow
            Click(screen.cmdPrint)
            Dim text = PrintedText(since)
            ' The failure message carries the printed text and the dialog texts to help diagnose a
            ' failure.
            Assert.True(text.Contains("1,561.15") AndAlso text.Contains("1099-INT"), "Printed: " & text & " Dialogs: " & String.Join(" | ", dialogs.Texts))
        End Using
    End Sub

    <Fact>
    Public Sub Form1095CPrintsTheEmployeesOfferAndCoveredIndividuals()
        Using db As New TestDatabase(), started As New StartedHost(db), dialogs As New Dialogs(DialogResult.OK, DialogResult.OK)
            SavePayer(db)
            ' Only John (101) has a 1095-C row. It has a coverage code, a contribution, a section
            ' code and one covered individual, Amy Smith, for all months.
            db.Execute("INSERT INTO IrsFormData1095C (RecipientId, CoverageAllMonths, ContributionAllMonths, Section4980hAllMonths,
                L17_FirstName, L17_LastName, Is17AllMonths, ClientId, IsFinished) VALUES (101, '1E', 95.25, '2C', 'Amy', 'Smith', 1, '01', 1);")
            Dim screen = OpenPrintScreen(started, "1095-C")
            Assert.Single(Rows(screen.lstPayees), Function(r) r.Contains("Smith, John"))
            screen.lstPayees.SetSelected(0, True)
            ' The copy and the orientation are chosen through the option buttons rather than the
            ' copy check boxes.
            screen.optB.Checked = True
            screen.optPortrait.Checked = True
            Dim since = DateTime.UtcNow
            Click(screen.cmdPrint)

            Dim text = PrintedText(since)
            ' The printed text must show the coverage code, the contribution and the covered
            ' individual's first name.
            Assert.Contains("1E", text)
            Assert.Contains("95.25", text)
            Assert.Contains("Amy", text)
            Assert.Single(Rows(screen.lstPrinted), Function(r) r.Contains("Smith, John"))
        End Using
    End Sub
End Class
