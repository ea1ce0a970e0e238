Imports ExcelDataReader

''' <summary>
''' Imports this year's tax forms from a workbook: each sheet named after a form type of the
''' TemplateRelation table holds one form a row under a header row. The columns are the payer's
''' TIN (ptin), the recipient (rtin, rname1, rname2, raddress1, raddress2, rcity, rstate, rzip) and
''' the form's boxes by their TemplateRelation.ExcelName. A row that fails is not imported: its
''' errors go to the import error table (ExcelError, the View Import Error List report).
''' </summary>
Public Class ImportCurrentYearVm

    ''' <summary>
    ''' The recipient columns and the BusinessEntity columns they fill. rname1, the recipient's name,
    ''' fills PersNameFirst and PersNameLast (its last word), the recipient's First and Last name.
    ''' </summary>
    Private Shared ReadOnly RecipientColumns As New Dictionary(Of String, String) From {
        {"rname2", "EntityName2"}, {"raddress1", "AddressStreetLine1"},
        {"raddress2", "AddressStreetLine2"}, {"rcity", "AddressCity"}, {"rstate", "AddressStateOrProvince"},
        {"rzip", "AddressPostalCode"}}

    Public Property Imported As Integer
    Public Property Failed As Integer

    Public Sub Import(ByVal fileName As String)
        Imported = 0
        Failed = 0
        ' Clearing ExcelError first leaves the error list holding only the errors of this import.
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "DELETE FROM ExcelError;")
        Dim sheets As New List(Of KeyValuePair(Of String, List(Of Object())))
        ' Every sheet is read into memory before any database work, so the workbook is closed
        ' before the first form is written; each NextResult moves to the next sheet.
        Using stream = File.Open(fileName, FileMode.Open, FileAccess.Read), reader = ExcelReaderFactory.CreateReader(stream)
            Do
                Dim rows As New List(Of Object())
                While reader.Read()
                    ' Each row is sized by FieldCount at that row, so rows of one sheet may differ
                    ' in length; the cell lookup in ImportSheet allows for a short row.
                    Dim values(reader.FieldCount - 1) As Object
                    For k = 0 To reader.FieldCount - 1
                        values(k) = reader.GetValue(k)
                    Next
                    rows.Add(values)
                End While
                sheets.Add(New KeyValuePair(Of String, List(Of Object()))(reader.Name, rows))
            Loop While reader.NextResult()
        End Using
        For Each sheet In sheets
            Dim template = DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString,
                "SELECT FormDBName, ExcelName, FormBoxName FROM TemplateRelation WHERE FormType = @FormType;",
                {New SQLiteParameter("@FormType", sheet.Key.Trim())}).Tables(0)
            ' A sheet whose trimmed name matches no TemplateRelation FormType, or that has no
            ' rows, is skipped; its rows count as neither imported nor failed.
            If template.Rows.Count = 0 OrElse sheet.Value.Count = 0 Then Continue For
            ImportSheet(sheet.Key.Trim(), template, sheet.Value)
        Next
    End Sub

    Private Sub ImportSheet(ByVal formType As String, ByVal template As DataTable, ByVal rows As List(Of Object()))
        ' Header names are trimmed and lower-cased, and a null header cell becomes "", so lookups
        ' use lower-case names; with a repeated header, IndexOf finds the first one.
        Dim header = rows(0).Select(Function(h) If(h, "").ToString().Trim().ToLower()).ToList()
        ' Only the first TemplateRelation row's FormDBName is used as the target table for the
        ' whole sheet.
        Dim table = template.Rows(0)("FormDBName").ToString()
        Dim columnTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each c As DataRow In DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, "PRAGMA table_info(" & table & ");").Tables(0).Rows
            columnTypes(c("name").ToString()) = c("type").ToString().ToUpper()
        Next
        ' The payer map is loaded once per sheet, so each row can be matched by its TIN's digits
        ' without another query.
        Dim payers = GetPayers()
        ' Starting at 1 skips the header; i + 1 is the row's number in the sheet, e.g. i = 1 is
        ' saved as RowNumber 2.
        For i = 1 To rows.Count - 1
            Dim row = rows(i)
            ' An unknown column, a short row or a null cell all read as "", so a missing column
            ' looks like a blank one.
            Dim cell = Function(name As String) As String
                           Dim k = header.IndexOf(name)
                           Return If(k < 0 OrElse k >= row.Length OrElse row(k) Is Nothing, "", row(k).ToString().Trim())
                       End Function
            ' A row whose cells are all blank is skipped and counted nowhere.
            If row.All(Function(v) v Is Nothing OrElse v.ToString().Trim() = "") Then Continue For
            Dim errors As New List(Of KeyValuePair(Of String, String))
            Dim filerId As Long
            ' Payer TINs are compared by digits only, so a TIN typed with or without dashes finds
            ' the same payer; when no payer matches, the row fails, so a filerId of 0 is never
            ' used.
            If Not payers.TryGetValue(Digits(cell("ptin")), filerId) Then errors.Add(Pair("ptin", "Payer TIN " & cell("ptin") & " is not a payer of this database."))
            If Digits(cell("rtin")).Length <> 9 Then errors.Add(Pair("rtin", "Recipient TIN is required (9 digits)."))
            If cell("rname1") = "" Then errors.Add(Pair("rname1", "Recipient name is required."))
            Dim boxes As New Dictionary(Of String, Object)
            For Each map As DataRow In template.Rows
                Dim excelName = map("ExcelName").ToString().ToLower(), column = map("FormBoxName").ToString(), text = cell(excelName)
                ' A blank check box is saved unchecked, as the data screen saves it; other blank boxes stay NULL.
                If Not columnTypes.ContainsKey(column) OrElse text = "" AndAlso columnTypes(column) <> "BIT" AndAlso columnTypes(column) <> "BOOLEAN" Then Continue For
                Dim type = columnTypes(column)
                ' DECIMAL and INT columns are both parsed to Decimal; a failed parse adds an error
                ' and the loop goes on, so each bad box of the row is reported.
                If type.StartsWith("DECIMAL") OrElse type.StartsWith("INT") Then
                    Dim amount As Decimal
                    If Decimal.TryParse(text, amount) Then boxes(column) = amount Else errors.Add(Pair(excelName, text & " is not a number."))
                ElseIf type = "BIT" OrElse type = "BOOLEAN" Then
                    ' A check box is true only for 1, x, y, yes or true in any case; any other
                    ' text, blank included, saves it unchecked.
                    boxes(column) = {"1", "x", "y", "yes", "true"}.Contains(text.ToLower())
                Else
                    boxes(column) = text
                End If
            Next
            ' A row with errors gets one ExcelError row per error and writes nothing else, because
            ' the recipient lookup and the insert come after this test.
            If errors.Count > 0 Then
                For Each e In errors
                    DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "INSERT INTO ExcelError (FormType, RowNumber, ColumnName, ErrorDescription) VALUES (@FormType, @RowNumber, @ColumnName, @ErrorDescription);",
                        {New SQLiteParameter("@FormType", formType), New SQLiteParameter("@RowNumber", i + 1), New SQLiteParameter("@ColumnName", e.Key), New SQLiteParameter("@ErrorDescription", e.Value)})
                Next
                Failed += 1
                Continue For
            End If
            ' Saved as the data screen saves a new form (BaseIrsFormVm.UpdateTaxData).
            BaseIrsFormVm.InsertNewForm(table, GetRecipient(filerId, cell), boxes)
            Imported += 1
        Next
    End Sub

    ''' <summary>The payers' Filer ids by their TIN's digits.</summary>
    Private Shared Function GetPayers() As Dictionary(Of String, Long)
        Dim payers As New Dictionary(Of String, Long)
        For Each r As DataRow In DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, "SELECT Filer.Id, BusinessEntity.TaxId FROM Filer INNER JOIN BusinessEntity ON BusinessEntity.Id = Filer.FilerEntityId;").Tables(0).Rows
            ' Each stored TaxId is decrypted before its digits become the key; when two payers
            ' share the same digits, the later row wins.
            payers(Digits(DataEncryption.Decrypt(r("TaxId").ToString()))) = CLng(r("Id"))
        Next
        Return payers
    End Function

    ''' <summary>The payer's recipient with this TIN, made from the row's recipient columns when there is none.</summary>
    Private Shared Function GetRecipient(ByVal filerId As Long, ByVal cell As Func(Of String, String)) As Long
        Dim tin = Digits(cell("rtin"))
        ' The match is made in code after decrypting each TaxId, and only among this payer's
        ' recipients; the first match is returned.
        For Each r As DataRow In DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, "SELECT Recipient.Id, BusinessEntity.TaxId FROM Recipient INNER JOIN BusinessEntity ON BusinessEntity.Id = Recipient.RecipientEntityId WHERE Recipient.FilerId = @FilerId;",
                                                                {New SQLiteParameter("@FilerId", filerId)}).Tables(0).Rows
            If Digits(DataEncryption.Decrypt(r("TaxId").ToString())) = tin Then Return CLng(r("Id"))
        Next
        ' A new TIN is stored encrypted in the 3-2-4 dashed form, e.g. 9 digits become
        ' ddd-dd-dddd, and is marked as an SSN.
        Dim p As New List(Of SQLiteParameter) From {New SQLiteParameter("@TaxId", DataEncryption.Encrypt(tin.Substring(0, 3) & "-" & tin.Substring(3, 2) & "-" & tin.Substring(5))), New SQLiteParameter("@IsTaxIdSsn", True)}
        ' The name splits at its last space: "Ann B Lee" gives first name "Ann B" and last name
        ' "Lee"; with no space k is -1, so the first name is "" and the whole name is the last
        ' name.
        Dim name = cell("rname1"), k = name.LastIndexOf(" "c)
        p.AddRange({New SQLiteParameter("@PersNameFirst", name.Substring(0, k + 1).Trim()), New SQLiteParameter("@PersNameLast", name.Substring(k + 1))})
        ' Parameters are named after the BusinessEntity columns; a blank cell is saved as "", not
        ' NULL.
        p.AddRange(RecipientColumns.Select(Function(c) New SQLiteParameter("@" & c.Value, cell(c.Key))))
        ' The column list and the parameter list both come from RecipientColumns.Values, so they
        ' line up; last_insert_rowid returns the new entity's id.
        Dim entityId = CLng(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString,
            "INSERT INTO BusinessEntity (TaxId, IsTaxIdSsn, AddressCountryCode, PersNameFirst, PersNameLast, " & String.Join(", ", RecipientColumns.Values) & ") VALUES (@TaxId, @IsTaxIdSsn, 'US', @PersNameFirst, @PersNameLast, " &
            String.Join(", ", RecipientColumns.Values.Select(Function(c) "@" & c)) & "); SELECT last_insert_rowid();", p.ToArray()))
        ' The new entity becomes a Recipient of the payer, and the new Recipient's id is returned.
        Return CLng(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, "INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (@FilerId, @EntityId); SELECT last_insert_rowid();",
            {New SQLiteParameter("@FilerId", filerId), New SQLiteParameter("@EntityId", entityId)}))
    End Function

    Private Shared Function Digits(ByVal text As String) As String
        ' Keeps the digit characters only, so text without digits gives "".
        Return New String(text.Where(Function(c) Char.IsDigit(c)).ToArray())
    End Function

    Private Shared Function Pair(ByVal column As String, ByVal description As String) As KeyValuePair(Of String, String)
        Return New KeyValuePair(Of String, String)(column, description)
    End Function
End Class
