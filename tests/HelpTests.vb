''' <summary>[Help]: the Help and utility windows of the main menu.</summary>
Public Class HelpTests

    Private Shared Function Find(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub TutorialOpensOnTheAskedPageAndDoNotShowAgainHolds()
        Using db As New TestDatabase()
            BaseVm.SoftwareTitle = "TFP for 2019"
            Assert.True(New TutorialOnScreenVm().CheckTutorial())
            Using t As New TutorialOnScreen()
                t.Show()
                ' As the form-entry window's print button asks: the print page, where Next is hidden.
                t.tabTutorial.SelectedIndex = 4
                t.TabACAguide.SelectedIndex = 4
                Assert.True(t.tabTutorial.Visible)
                Assert.False(t.TabACAguide.Visible)
                Assert.Same(t.tabTutorial_TabPage4, t.tabTutorial.SelectedTab)
                Assert.False(t.cmdNext.Visible)
                Assert.Contains("Print Forms", t.msgPrint_1.Text)
                t.tabTutorial.SelectedIndex = 0
                t.cmdNext.PerformClick()
                Assert.Same(t.tabTutorial_TabPage1, t.tabTutorial.SelectedTab)
                t.chkDoNotShow.CheckState = CheckState.Checked
            End Using
            Assert.False(New TutorialOnScreenVm().CheckTutorial())

            BaseVm.SoftwareTitle = "2019 ACA Software by LanraNix"
            Using t As New TutorialOnScreen()
                t.Show()
                Assert.True(t.TabACAguide.Visible)
                Assert.True(t.chkDoNotShow.Checked)
                Assert.Contains("Add New Company", t.msgACA1_2.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub FteCalculatorCountsPartTimeHoursAndRefusesNegativeEntries()
        Using db As New TestDatabase(), f As New FteCalculator()
            f.Show()
            Find(Of TextBox)(f, "txtFullTime").Text = "10"
            Find(Of TextBox)(f, "txtPartTimeHours").Text = "360"
            Find(Of Button)(f, "cmdCalculate").PerformClick()
            Dim grid = Find(Of DataGridView)(f, "grdMonths")
            Assert.Equal(3, grid.Rows(0).Cells("Fte").Value)
            Assert.Equal(13, grid.Rows(0).Cells("Total").Value)
            Assert.Contains("3 FTEs", Find(Of Label)(f, "lblMonthFte").Text)
            Assert.Contains("Year (monthly average): 0 FTEs, 1 full-time", Find(Of Label)(f, "lblYearFte").Text)

            Using d As New Dialogs(DialogResult.OK)
                Find(Of TextBox)(f, "txtPartTimeHours").Text = "-120"
                Find(Of Button)(f, "cmdCalculate").PerformClick()
                Assert.Single(d.Texts)
                Assert.Contains("0 or more", d.Texts(0))
            End Using
            Assert.Equal(3, grid.Rows(0).Cells("Fte").Value)
        End Using
    End Sub

    <Fact>
    Public Sub DeadlinesListTheFormsOfTheEdition()
        Using db As New TestDatabase(), f As New FilingDeadlines()
            BaseVm.SoftwareTitle = "TFP for 2019"
            f.Show()
            Dim forms = Find(Of DataGridView)(f, "grdDeadlines").Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Form").Value)).ToList()
            Assert.Equal(12, forms.Count)
            Assert.Contains("1099-MISC", forms)
            Assert.DoesNotContain("1095-C", forms)
        End Using
    End Sub
End Class

''' <summary>[Help]: Utilities > Import Current Year Tax Forms.</summary>
Public Class ImportCurrentYearTests

    ''' <summary>A workbook of one sheet of text cells (the smallest .xlsx a spreadsheet program writes).</summary>
    Private Shared Sub WriteWorkbook(ByVal fileName As String, ByVal sheet As String, ByVal rows As String()())
        Const Main = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
        Const Rel = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
        Const PkgRel = "http://schemas.openxmlformats.org/package/2006/relationships"
        Dim sheetData = String.Join("", rows.Select(Function(r, i) "<row r=""" & (i + 1) & """>" & String.Join("", r.Select(Function(v, j) _
            "<c r=""" & ChrW(65 + j) & (i + 1) & """ t=""inlineStr""><is><t>" & Security.SecurityElement.Escape(v) & "</t></is></c>")) & "</row>"))
        Dim parts As New Dictionary(Of String, String) From {
            {"[Content_Types].xml", "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
            {"_rels/.rels", "<Relationships xmlns=""" & PkgRel & """><Relationship Id=""rId1"" Type=""" & Rel & "/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
            {"xl/workbook.xml", "<workbook xmlns=""" & Main & """ xmlns:r=""" & Rel & """><sheets><sheet name=""" & sheet & """ sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
            {"xl/_rels/workbook.xml.rels", "<Relationships xmlns=""" & PkgRel & """><Relationship Id=""rId1"" Type=""" & Rel & "/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
            {"xl/worksheets/sheet1.xml", "<worksheet xmlns=""" & Main & """><sheetData>" & sheetData & "</sheetData></worksheet>"}}
        Using zip = IO.Compression.ZipFile.Open(fileName, IO.Compression.ZipArchiveMode.Create)
            For Each p In parts
                Using w As New IO.StreamWriter(zip.CreateEntry(p.Key).Open())
                    w.Write("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" & p.Value)
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TwoGoodRowsAreImportedAndTheBadOneIsListed()
        Using db As New TestDatabase()
            db.Execute(QueryBuilder.UpdateForm1099DivTemplateRelation())
            db.Execute("INSERT INTO BusinessEntity (Id, TaxId, EntityName1) VALUES (1, '" & DataEncryption.Encrypt("12-3456789") & "', 'Payer Inc'); INSERT INTO Filer (Id, FilerEntityId) VALUES (1, 1);")
            Dim workbook = IO.Path.Combine(db.Folder, "forms.xlsx")
            WriteWorkbook(workbook, "1099-DIV", {
                ({"ptin", "rtin", "rname1", "rcity", "rstate", "rzip", "f1a", "f4"}),
                ({"12-3456789", "123-45-6789", "Ann Smith", "Dallas", "TX", "75001", "150.25", "10"}),
                ({"12-3456789", "987-65-4321", "Bob Jones", "Austin", "TX", "73301", "99", "0"}),
                ({"12-3456789", "", "Carl Lee", "Waco", "TX", "76701", "12", "0"})})

            Using dialogs As New Dialogs(DialogResult.OK), f As New ImportCurrentYear()
                f.Show()
                f.txtFile.Text = workbook
                f.cmdImport.PerformClick()
                Assert.Contains("2 forms imported", String.Join("|", dialogs.Texts))
            End Using

            Assert.Equal(150.25D, CDec(db.Query("SELECT d.AmtTotalDividends FROM IrsFormData1099Div d INNER JOIN Recipient r ON r.Id = d.RecipientId INNER JOIN BusinessEntity e ON e.Id = r.RecipientEntityId WHERE e.EntityName1 = 'Ann Smith'").Rows(0)(0)))
            Assert.Equal(2L, db.Query("SELECT COUNT(*) FROM IrsFormData1099Div").Rows(0)(0))
            Dim errors = db.Query("SELECT FormType, RowNumber, ColumnName FROM vwExcelErrors")
            Assert.Equal(1, errors.Rows.Count)
            Assert.Equal({"1099-DIV", "4", "rtin"}, errors.Rows(0).ItemArray.Select(Function(v) v.ToString()).ToArray())
        End Using
    End Sub
End Class
