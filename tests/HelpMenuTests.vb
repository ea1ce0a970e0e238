Imports System.IO

''' <summary>The Help and Utilities items of the main window.</summary>
Public Class HelpMenuTests

    Private Shared Function Find(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        ' Searches the form's nested controls too. Single throws unless exactly one control has
        ' the name.
        Return CType(f.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub FteCalculatorCountsPartTimeHoursAndRefusesNegativeEntries()
        Using db As New TestDatabase(), host As New MdiHost()
            Dim fte As Object = Nothing, negative As Object = Nothing
            ' The refused entry's message box comes up after the first answer returns, as the second dialog.
            Using d As New Dialogs(New Action(Of Form)(Sub(f As Form)
                                                           ' Entering 360 part-time hours gives an FTE of 3 in
                                                           ' the first month row.
                                                           Find(Of TextBox)(f, "txtPartTimeHours").Text = "360"
                                                           Find(Of Button)(f, "cmdCalculate").PerformClick()
                                                           fte = Find(Of DataGridView)(f, "grdMonths").Rows(0).Cells("Fte").Value
                                                           ' BeginInvoke runs the negative entry after this
                                                           ' callback returns, so its message box opens as a
                                                           ' separate dialog.
                                                           f.BeginInvoke(New MethodInvoker(Sub()
                                                                                               Find(Of TextBox)(f, "txtPartTimeHours").Text = "-120"
                                                                                               Find(Of Button)(f, "cmdCalculate").PerformClick()
                                                                                               ' The refused -120 leaves the earlier 3 in the grid.
                                                                                               negative = Find(Of DataGridView)(f, "grdMonths").Rows(0).Cells("Fte").Value
                                                                                               ' Cancel closes the calculator, which ends the
                                                                                               ' PerformClick below.
                                                                                               f.DialogResult = DialogResult.Cancel
                                                                                           End Sub))
                                                       End Sub), DialogResult.OK)
                host.FTECalculator.PerformClick()
                Assert.Equal(3, fte)
                Assert.Equal(3, negative)
                Assert.Equal(2, d.Texts.Count)
                ' The second recorded text is the refusal, which asks for a value of 0 or more.
                Assert.Contains("0 or more", d.Texts(1))
            End Using
        End Using
    End Sub

    Private Shared Function Feed(ByVal version As String) As String
        ' A minimal RSS 2.0 feed with one item whose title carries the version and whose link is
        ' the setup.exe beside it.
        Return "<rss version=""2.0""><channel><title>Updates</title><link>http://localhost/</link><description>Releases</description>" &
            "<item><title>Version " & version & "</title><link>setup.exe</link></item></channel></rss>"
    End Function

    <Fact>
    Public Sub UpdateCheckReportsANewerVersionAndUpToDateFromAnOlderOne()
        ' The shipped setting: Updates/feed.xml beside the program.
        Dim folder = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Updates")
        Using db As New TestDatabase(), host As New MdiHost()
            Directory.CreateDirectory(folder)
            Try
                File.WriteAllText(Path.Combine(folder, "setup.exe"), "installer")
                File.WriteAllText(Path.Combine(folder, "feed.xml"), Feed("99.0.0.0"))
                ' Answering No to the offer still leaves the installer downloaded, as CheckUpdater
                ' and GetUpdater show next.
                Using d As New Dialogs(DialogResult.No)
                    host.mnuUpdate.PerformClick()
                    Assert.Contains("Version 99.0.0.0 is available", d.Texts.Single())
                End Using
                Assert.Equal(MdiHost.UpdaterStatus.Downloaded, host.CheckUpdater())
                ' GetUpdater returns the path of the downloaded copy, which holds the text written
                ' to setup.exe.
                Assert.Equal("installer", File.ReadAllText(host.GetUpdater()))

                File.WriteAllText(Path.Combine(folder, "feed.xml"), Feed("19.0.0.9"))
                Using d As New Dialogs(DialogResult.OK)
                    host.mnuUpdate.PerformClick()
                    Assert.Contains("up to date", d.Texts.Single())
                End Using
            Finally
                ' Removes the feed folder even when an assertion fails, so other tests never find
                ' it.
                Directory.Delete(folder, True)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub TutorialOpensOnTheAskedPageAndDoNotShowAgainHolds()
        Using db As New TestDatabase(), host As New MdiHost()
            ' With this title the tutorial tab shows and the ACA guide stays hidden. The second
            ' title below shows the guide instead.
            BaseVm.SoftwareTitle = "TFP for 2019"
            ' CheckTutorial is True until "do not show" is checked.
            Assert.True(New TutorialOnScreenVm().CheckTutorial())
            host.mnuTutorial.PerformClick()
            Using t = Application.OpenForms.OfType(Of TutorialOnScreen)().Single()
                Assert.True(t.tabTutorial.Visible)
                Assert.False(t.TabACAguide.Visible)
                Assert.Same(t.tabTutorial_TabPage0, t.tabTutorial.SelectedTab)
                t.cmdNext.PerformClick()
                Assert.Same(t.tabTutorial_TabPage1, t.tabTutorial.SelectedTab)
                ' As the form-entry window's print button asks: the print page, where Next is hidden.
                t.tabTutorial.SelectedIndex = 4
                Assert.False(t.cmdNext.Visible)
                Assert.Contains("Print Forms", t.msgPrint_1.Text)
                t.chkDoNotShow.CheckState = CheckState.Checked
            End Using
            ' Checking the box on the open window is enough for CheckTutorial to turn False, once
            ' the window is disposed.
            Assert.False(New TutorialOnScreenVm().CheckTutorial())

            BaseVm.SoftwareTitle = "2019 ACA Software by LanraNix"
            host.mnuTutorial.PerformClick()
            Using t = Application.OpenForms.OfType(Of TutorialOnScreen)().Single()
                Assert.True(t.TabACAguide.Visible)
                ' The saved "do not show" choice comes back checked when the tutorial opens again.
                Assert.True(t.chkDoNotShow.Checked)
                Assert.Contains("Add New Company", t.msgACA1_2.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DeadlinesListTheFormsOfTheEdition()
        Using db As New TestDatabase(), host As New MdiHost()
            BaseVm.SoftwareTitle = "TFP for 2019"
            Dim forms As List(Of String) = Nothing
            Using d As New Dialogs(New Action(Of Form)(Sub(f As Form)
                                                           ' Reads the Form column of every deadline row, then
                                                           ' cancels to close the window.
                                                           forms = Find(Of DataGridView)(f, "grdDeadlines").Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Form").Value)).ToList()
                                                           f.DialogResult = DialogResult.Cancel
                                                       End Sub))
                host.mnuDeadlines.PerformClick()
            End Using
            ' This edition lists 12 forms, including 1099-MISC but not 1095-C.
            Assert.Equal(12, forms.Count)
            Assert.Contains("1099-MISC", forms)
            Assert.DoesNotContain("1095-C", forms)
        End Using
    End Sub

    ''' <summary>A workbook of one sheet of text cells (the smallest .xlsx a spreadsheet program writes).</summary>
    Private Shared Sub WriteWorkbook(ByVal fileName As String, ByVal sheet As String, ByVal rows As String()())
        ' The namespaces for the sheet and workbook content, for relationship types, and for the
        ' package's relationship parts.
        Const Main = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
        Const Rel = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
        Const PkgRel = "http://schemas.openxmlformats.org/package/2006/relationships"
        ' Rows are numbered from 1. Column letters come from ChrW(65 + j), so j = 0 gives "A" and
        ' only 26 columns fit. Each cell is an inline string, escaped for XML.
        Dim sheetData = String.Join("", rows.Select(Function(r, i) "<row r=""" & (i + 1) & """>" & String.Join("", r.Select(Function(v, j) _
            "<c r=""" & ChrW(65 + j) & (i + 1) & """ t=""inlineStr""><is><t>" & Security.SecurityElement.Escape(v) & "</t></is></c>")) & "</row>"))
        ' The five parts are the content types, the package relationship to the workbook, the
        ' workbook naming the one sheet, its relationship to the sheet, and the sheet data.
        Dim parts As New Dictionary(Of String, String) From {
            {"[Content_Types].xml", "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
            {"_rels/.rels", "<Relationships xmlns=""" & PkgRel & """><Relationship Id=""rId1"" Type=""" & Rel & "/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
            {"xl/workbook.xml", "<workbook xmlns=""" & Main & """ xmlns:r=""" & Rel & """><sheets><sheet name=""" & sheet & """ sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
            {"xl/_rels/workbook.xml.rels", "<Relationships xmlns=""" & PkgRel & """><Relationship Id=""rId1"" Type=""" & Rel & "/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
            {"xl/worksheets/sheet1.xml", "<worksheet xmlns=""" & Main & """><sheetData>" & sheetData & "</sheetData></worksheet>"}}
        Using zip = IO.Compression.ZipFile.Open(fileName, IO.Compression.ZipArchiveMode.Create)
            For Each p In parts
                Using w As New IO.StreamWriter(zip.CreateEntry(p.Key).Open())
                    ' Each part is written as UTF-8 text, starting with its XML declaration.
                    w.Write("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" & p.Value)
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ImportTakesTheGoodRowsAndListsTheBadOne()
        Using db As New TestDatabase()
            db.Execute(QueryBuilder.UpdateForm1099DivTemplateRelation())
            ' A payer with id 1, whose EIN matches the ptin column of the sheet.
            db.Execute("INSERT INTO BusinessEntity (Id, TaxId, EntityName1) VALUES (1, '" & DataEncryption.Encrypt("12-3456789") & "', 'Payer Inc'); INSERT INTO Filer (Id, FilerEntityId) VALUES (1, 1);")
            Dim workbook = IO.Path.Combine(db.Folder, "forms.xlsx")
            ' The header is sheet row 1, so the third data row, with its empty rtin, is sheet row
            ' 4. It is the one error expected below.
            WriteWorkbook(workbook, "1099-DIV", {
                ({"ptin", "rtin", "rname1", "rcity", "rstate", "rzip", "f1a", "f4"}),
                ({"12-3456789", "123-45-6789", "Ann Smith", "Dallas", "TX", "75001", "150.25", "10"}),
                ({"12-3456789", "987-65-4321", "Bob Jones", "Austin", "TX", "73301", "99", "0"}),
                ({"12-3456789", "", "Carl Lee", "Waco", "TX", "76701", "12", "0"})})

            ' The import's message box comes up after the first answer returns, as the second dialog.
            Using host As New MdiHost(), d As New Dialogs(New Action(Of Form)(Sub(f As Form)
                                                                                  Find(Of TextBox)(f, "txtFile").Text = workbook
                                                                                  f.BeginInvoke(New MethodInvoker(Sub()
                                                                                                                      Find(Of Button)(f, "cmdImport").PerformClick()
                                                                                                                      f.DialogResult = DialogResult.Cancel
                                                                                                                  End Sub))
                                                                              End Sub), DialogResult.OK)
                host.mnuImportCurrentYear.PerformClick()
                Assert.Contains("2 forms imported", d.Texts(1))
            End Using

            ' The f1a value of 150.25 lands in AmtTotalDividends of the recipient with that last
            ' name.
            Assert.Equal(150.25D, CDec(db.Query("SELECT d.AmtTotalDividends FROM IrsFormData1099Div d INNER JOIN Recipient r ON r.Id = d.RecipientId INNER JOIN BusinessEntity e ON e.Id = r.RecipientEntityId WHERE e.PersNameLast = 'Smith'").Rows(0)(0)))
            Assert.Equal(2L, db.Query("SELECT COUNT(*) FROM IrsFormData1099Div").Rows(0)(0))
            ' The one rejected row is listed in vwExcelErrors by form type, sheet row and column.
            Dim errors = db.Query("SELECT FormType, RowNumber, ColumnName FROM vwExcelErrors")
            Assert.Equal(1, errors.Rows.Count)
            Assert.Equal({"1099-DIV", "4", "rtin"}, errors.Rows(0).ItemArray.Select(Function(v) v.ToString()).ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub AnImportedFormOpensOnTheDataScreenWithItsBoxesAndItsRecipientsName()
        Using db As New TestDatabase()
            db.Execute(QueryBuilder.UpdateForm1099DivTemplateRelation())
            FormsATests.AddPayerAndRecipient(db)
            Dim workbook = IO.Path.Combine(db.Folder, "forms.xlsx")
            WriteWorkbook(workbook, "1099-DIV", {
                ({"ptin", "rtin", "rname1", "f1a", "f1b", "f4"}),
                ({"12-3456789", "222-33-4444", "Nora Quinn", "812.40", "300", "25"})})
            ' As the Import button of Utilities > Import Current Year Tax Forms calls it.
            Dim vm As New ImportCurrentYearVm
            ' Imports directly, without the dialog used in the test above.
            vm.Import(workbook)
            ' The Dialogs is given no answers, and the last check requires that no dialog opened
            ' while the form was shown.
            Using started As New StartedHost(db), dialogs As New Dialogs()
                Dim dl = DataListRulesTests.OpenFromMenu(started, started.Host.mnu1099Div)
                ' The full name in rname1 is split into first and last names for the list.
                Assert.Equal("Quinn", dl.dgvRecipFormsReadyForFiling.Rows(0).Cells("RecipientLastName").Value)
                DataListRulesTests.Click(dl, dl.dgvRecipFormsReadyForFiling, 0)
                Dim uc = CType(dl.IrsForm1099DivUc1, IrsForm1099DivUc)
                ' Amounts are shown with two decimals, so "300" from the sheet appears as
                ' "300.00".
                Assert.Equal({"Nora", "Quinn", "812.40", "300.00", "25.00"},
                             {uc.txtRecipientNameFirst.Text, uc.txtRecipientNameLast.Text, uc.txtAmtTotalDividends.Text, uc.txtAmtQualifiedDividends.Text, uc.txtAmtFederalTax.Text})
                dl.Close()
                Assert.Empty(dialogs.Texts)
            End Using
        End Using
    End Sub
End Class
