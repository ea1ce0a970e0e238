Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

''' <summary>
''' What the per-form print view models (PrintTax1098 ... PrintTaxW3C) share. A form's
''' row is read from its table IrsFormData&lt;form&gt; with its payer and recipient; Prepare adds
''' it to the batch, Print draws the batch for one copy on pages (2 or 3 forms a sheet), shows
''' them in a print preview ("View") or sends them to the printer ("Print"), then empties it.
''' The recipient lists hold rows (Id, Display): the recipient id, and a text that ends with the
''' form's two-character transaction id (ClientId).
''' </summary>
Public MustInherit Class PrintTaxBase
    ''' <summary>Set when drawing a batch fails.</summary>
    Public Shared Property BPrintError As Boolean

    Protected ReadOnly Host As MdiHostVm
    Protected ReadOnly FormName As String
    Protected ReadOnly TableName As String
    Protected ReadOnly UpCount As Integer

    Protected Const RecipientOfSlot As String = "99999"
    Private Shared ReadOnly Texts As New PrintTaxForms()
    ''' <summary>Columns every form table has that are no box of the form.</summary>
    Private Shared ReadOnly NoBox As String() = {"Id", "RecipientId", "IrsForm1096Id", "RecipientIrsFormDataId", "IsVoid",
        "IsCorrected", "TaxYear", "IsPrinted", "ClientId", "IsEFile", "IsFinished", "FilerId"}

    ''' <summary>One place on a sheet: a prepared form, a totals form, or a blank (void) form.</summary>
    Protected Class PrintSlot
        Public Row As DataRow
        Public IsTotals As Boolean
        Public MaskTin As Boolean
        ''' <summary>A place left empty (the form already used on the sheet).</summary>
        Public IsBlank As Boolean
        Public Copy As String
    End Class

    Protected ReadOnly Batch As New List(Of PrintSlot)
    Private _sums As DataRow
    Private _startOnSecondForm As Boolean

    ''' <summary>
    ''' Keeps the host, the form's printed name, the table every query and update goes to, and how
    ''' many forms fit on one sheet; UpCount becomes perSheet when PrintBatch hands the batch to
    ''' DrawSlots.
    ''' </summary>
    Protected Sub New(ByVal host As MdiHostVm, ByVal formName As String, ByVal tableName As String, ByVal upCount As Integer)
        Me.Host = host
        Me.FormName = formName
        ' TableName is joined into the SQL text, not passed as a parameter, so it has to name one
        ' of the IrsFormData tables exactly.
        Me.TableName = tableName
        Me.UpCount = upCount
    End Sub

#Region "Reading the forms"
    ''' <summary>
    ''' Gives every column of the form row plus the payer's columns prefixed Payer and the
    ''' recipient's prefixed Recip, with no WHERE clause; the trailing space lets callers append
    ''' one. The inner joins leave out any form whose recipient, filer or business entity row is
    ''' missing.
    ''' </summary>
    Protected Overridable ReadOnly Property RecordSql As String
        Get
            Return "SELECT frm.*, r.FilerId AS PayerId, pe.EntityName1 AS PayerName1, pe.EntityName2 AS PayerName2,
                pe.AddressStreetLine1 AS PayerAddress1, pe.AddressStreetLine2 AS PayerAddress2, pe.AddressCity AS PayerCity,
                pe.AddressStateOrProvince AS PayerState, pe.AddressPostalCode AS PayerZip, pe.Phone AS PayerPhone, pe.TaxId AS PayerTaxId,
                re.EntityName1 AS RecipName1, re.EntityName2 AS RecipName2, re.PersNameFirst AS RecipFirst, re.PersNameLast AS RecipLast,
                re.AddressStreetLine1 AS RecipAddress1, re.AddressStreetLine2 AS RecipAddress2, re.AddressCity AS RecipCity,
                re.AddressStateOrProvince AS RecipState, re.AddressPostalCode AS RecipZip, re.TaxId AS RecipTaxId
                FROM " & TableName & " frm INNER JOIN Recipient r ON r.Id = frm.RecipientId
                INNER JOIN Filer f ON f.Id = r.FilerId INNER JOIN BusinessEntity pe ON pe.Id = f.FilerEntityId
                INNER JOIN BusinessEntity re ON re.Id = r.RecipientEntityId "
        End Get
    End Property

    Protected Function Query(ByVal sql As String, ParamArray parameters As SQLiteParameter()) As DataTable
        ' Only the first table of the returned dataset is used.
        Return DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, sql, parameters).Tables(0)
    End Function

    Protected Shared Function Param(ByVal name As String, ByVal value As Object) As SQLiteParameter
        Return New SQLiteParameter(name, value)
    End Function

    ''' <summary>The form of the recipient with that transaction id, or Nothing.</summary>
    Protected Overridable Function ReadForm(ByVal comp As String, ByVal recip As String, ByVal trans As String) As DataRow
        ' Val turns the ids into numbers, so "12" and "12abc" both match filer 12 and text without
        ' digits matches 0. ClientId is compared trimmed with null read as "", so a blank trans
        ' finds forms that have no ClientId.
        Dim rows = Query(RecordSql & "WHERE r.FilerId = @FilerId AND r.Id = @RecipientId AND IfNull(Trim(frm.ClientId), '') = @ClientId;",
                         Param("@FilerId", Val(comp)), Param("@RecipientId", Val(recip)), Param("@ClientId", Trim(trans)))
        ' If several forms match, only the first is used.
        Return If(rows.Rows.Count > 0, rows.Rows(0), Nothing)
    End Function

    ''' <summary>The payer's name, address and tax id, in the columns a form row holds them.</summary>
    Protected Function ReadPayer(ByVal comp As String) As DataTable
        ' The aliases are the same Payer columns RecordSql returns, so PrintTotal can copy them
        ' into a form-shaped totals row by column name.
        Return Query("SELECT f.Id AS PayerId, pe.EntityName1 AS PayerName1, pe.EntityName2 AS PayerName2,
                pe.AddressStreetLine1 AS PayerAddress1, pe.AddressStreetLine2 AS PayerAddress2, pe.AddressCity AS PayerCity,
                pe.AddressStateOrProvince AS PayerState, pe.AddressPostalCode AS PayerZip, pe.Phone AS PayerPhone, pe.TaxId AS PayerTaxId
                FROM Filer f INNER JOIN BusinessEntity pe ON pe.Id = f.FilerEntityId WHERE f.Id = @FilerId;", Param("@FilerId", Val(comp)))
    End Function
#End Region

#Region "Recipient lists"
    ''' <summary>
    ''' Fills lstToPrint with the payer's forms not printed yet and lstPrinted with the printed
    ''' ones. isCorrected keeps corrected forms only; filingMethod 1 keeps e-filed forms, 0 paper
    ''' forms, 2 all. The search narrows the top list (isAddress) or the bottom one.
    ''' </summary>
    Public Overridable Sub PopulateRecipientsForPrinting(ByVal filerId As Integer, ByVal lstToPrint As ListBox, ByVal lstPrinted As ListBox,
            ByVal formName As String, ByVal sortBy As String, ByVal search As String, ByVal isCorrected As Boolean,
            ByVal filingMethod As Integer, ByVal isAddress As Boolean)
        Dim where = "WHERE r.FilerId = @FilerId"
        ' Kept as a SQL fragment so FillLists can add the filing-method condition to it.
        If isCorrected Then where &= " AND frm.IsCorrected = 1"
        FillLists(where, filerId, lstToPrint, lstPrinted, sortBy, search, filingMethod, isAddress)
    End Sub

    Protected Sub FillLists(ByVal where As String, ByVal filerId As Integer, ByVal lstToPrint As ListBox, ByVal lstPrinted As ListBox,
            ByVal sortBy As String, ByVal search As String, ByVal filingMethod As Integer, ByVal isAddress As Boolean,
            ParamArray more As SQLiteParameter())
        ' Only 0 and 1 add a condition; 2 or any other number leaves both paper and e-filed forms
        ' in the lists.
        If filingMethod = 0 OrElse filingMethod = 1 Then where &= " AND frm.IsEFile = " & filingMethod
        ' The caller's extra parameters, such as @Year or @State, go in with @FilerId in one
        ' array.
        Dim p = New List(Of SQLiteParameter)(more)
        p.Add(Param("@FilerId", filerId))
        Dim rows = Query(RecordSql & where & ";", p.ToArray())
        ' The search box's placeholder text counts as no search.
        If search = Texts.SearchRecipient OrElse search = "Search for Employee" Then search = ""
        ' A null IsPrinted counts as not printed. The search narrows only one list: the top one
        ' when isAddress is True, otherwise the bottom one, and the other list gets an empty
        ' search.
        FillList(lstToPrint, rows.Select("IsPrinted = 0 OR IsPrinted IS NULL"), sortBy, If(isAddress, search, ""))
        FillList(lstPrinted, rows.Select("IsPrinted <> 0"), sortBy, If(isAddress, "", search))
    End Sub

    Protected Overridable Function PrintedFlag(ByVal row As DataRow) As Boolean
        Return Not IsDBNull(row("IsPrinted")) AndAlso CBool(row("IsPrinted"))
    End Function

    ''' <summary>
    ''' Returns "" for a column the row's table lacks or for a null, so drawing code can ask for
    ''' Payer or Recip columns on any row, including the totals row.
    ''' </summary>
    Protected Shared Function Text(ByVal row As DataRow, ByVal column As String) As String
        If Not row.Table.Columns.Contains(column) OrElse IsDBNull(row(column)) Then Return ""
        Return CStr(row(column)).Trim()
    End Function

    ''' <summary>
    ''' A company name wins; otherwise "Last, First". The trim drops the separator when a part is
    ''' missing: last "Doe" with no first name gives "Doe", and no names at all gives "".
    ''' </summary>
    Protected Shared Function RecipientName(ByVal row As DataRow) As String
        Dim company = Text(row, "RecipName1")
        If company <> "" Then Return company
        Return (Text(row, "RecipLast") & ", " & Text(row, "RecipFirst")).Trim(","c, " "c)
    End Function

    ''' <summary>
    ''' Builds a new three-column table on each call and binds the list to its sorted view; Id
    ''' carries the RecipientId that callers read back as the list's value.
    ''' </summary>
    Private Sub FillList(ByVal list As ListBox, ByVal rows As DataRow(), ByVal sortBy As String, ByVal search As String)
        Dim table As New DataTable()
        table.Columns.Add("Id", GetType(Integer))
        table.Columns.Add("Display", GetType(String))
        table.Columns.Add("SortKey", GetType(String))
        For Each row In rows
            ' The tax id passes through DataEncryption.Decrypt before it is matched and shown.
            Dim tin = DataEncryption.Decrypt(Text(row, "RecipTaxId"))
            Dim name = RecipientName(row)
            ' A case-insensitive substring match on the tax id, a space and the name: "doe"
            ' matches "123456789 Doe, Jane".
            If search <> "" AndAlso Not (tin & " " & name).ToLower().Contains(search.Trim().ToLower()) Then Continue For
            Dim sortKey As String
            ' Any other sortBy text, including an empty one, sorts by the tax id.
            Select Case sortBy
                Case "First Name" : sortKey = Text(row, "RecipFirst")
                Case "Last Name" : sortKey = Text(row, "RecipLast")
                Case "Company Name" : sortKey = Text(row, "RecipName1")
                Case Else : sortKey = tin
            End Select
            ' Fixed-width text: the tax id padded to 11 characters, the name to 40, and ClientId
            ' right-aligned in 2. Padding never cuts, so a longer name pushes the ClientId to the
            ' right, but the text still ends with it.
            table.Rows.Add(row("RecipientId"), String.Format("{0,-11}  {1,-40}  {2,2}", tin, name, Text(row, "ClientId")), sortKey)
        Next
        ' Rows with equal sort keys are ordered by their display text.
        table.DefaultView.Sort = "SortKey, Display"
        list.DisplayMember = "Display"
        list.ValueMember = "Id"
        ' The display and value members are set before the data source, so the new binding uses
        ' them.
        list.DataSource = table.DefaultView
        ' Leaves nothing selected after rebinding, including the first row.
        list.ClearSelected()
    End Sub
#End Region

#Region "Printed flags"
    Protected Overridable Sub SetPrinted(ByVal recip As String, ByVal trans As String, ByVal printed As Boolean)
        ' Matches on recipient and trimmed ClientId only, so every row of that recipient with that
        ' ClientId in this table changes, whichever filer it belongs to.
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "UPDATE " & TableName & " SET IsPrinted = @IsPrinted
            WHERE RecipientId = @RecipientId AND IfNull(Trim(ClientId), '') = @ClientId;",
            New SQLiteParameter() {Param("@IsPrinted", If(printed, 1, 0)), Param("@RecipientId", Val(recip)), Param("@ClientId", Trim(trans))})
    End Sub
#End Region

#Region "The batch"
    ''' <summary>Adds one form; recipient "99999" adds the totals slot or a blank (void) slot.</summary>
    Protected Sub Prepare(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        ' The id "99999" reaches no form. With the totals transaction id it queues a totals slot
        ' that PrintTotal fills later; with any other id it queues a slot with no row, which
        ' DrawForm prints as VOID.
        If recip = RecipientOfSlot Then
            Batch.Add(New PrintSlot With {.IsTotals = (trans = Texts.ValueOfTransIdForTotals)})
            Return
        End If
        Dim row = ReadForm(comp, recip, trans)
        ' A form that is not found is skipped without notice.
        If row IsNot Nothing Then Batch.Add(New PrintSlot With {.Row = row})
    End Sub

    ''' <summary>Adds the form's amounts to the totals.</summary>
    Protected Sub Combine(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        If recip = RecipientOfSlot Then Return
        Dim row = ReadForm(comp, recip, trans)
        If row Is Nothing Then Return
        ' The first form found sets up the totals row with the form's schema. Decimal and Double
        ' columns start at 0; the other columns are left unset until PrintTotal copies the payer
        ' into them.
        If _sums Is Nothing Then
            _sums = row.Table.Clone().NewRow()
            For Each c As DataColumn In _sums.Table.Columns
                If IsAmount(c) Then _sums(c) = 0D
            Next
        End If
        For Each c As DataColumn In _sums.Table.Columns
            ' Null amounts are skipped, and Double columns are added as Decimal: 100.50 and 200.25
            ' add up to 300.75.
            If IsAmount(c) AndAlso Not IsDBNull(row(c.ColumnName)) Then _sums(c) = CDec(_sums(c)) + CDec(row(c.ColumnName))
        Next
    End Sub

    ''' <summary>Puts the totals with the payer in the batch's totals slot.</summary>
    Public Sub PrintTotal(ByVal comp As String, ByVal trans As String)
        ' Without a Combine call first, nothing is added to the batch.
        If _sums Is Nothing Then Return
        Dim payer = ReadPayer(comp)
        If payer.Rows.Count > 0 Then
            For Each c As DataColumn In payer.Columns
                ' Only columns the totals row has are copied, so the recipient columns stay empty
                ' and the totals form shows the payer alone.
                If _sums.Table.Columns.Contains(c.ColumnName) Then _sums(c.ColumnName) = payer.Rows(0)(c)
            Next
        End If
        ' Reuses the totals slot Prepare queued for "99999", so the totals print in that place;
        ' otherwise they go at the end of the batch.
        Dim slot = Batch.FirstOrDefault(Function(s) s.IsTotals)
        If slot Is Nothing Then
            slot = New PrintSlot With {.IsTotals = True}
            Batch.Add(slot)
        End If
        slot.Row = _sums
        ' Cleared so the next batch's Combine calls start again from zero.
        _sums = Nothing
    End Sub

    ''' <summary>Shows only the last four digits of the recipients' tax ids.</summary>
    Public Sub PrintLast4Ssn()
        ' Marks only the slots already in the batch; forms prepared after this call print the full
        ' tax id.
        For Each slot In Batch
            slot.MaskTin = True
        Next
    End Sub

    ''' <summary>The batch starts on the second form of the first sheet (the first one was used).</summary>
    Public Sub PrintOnSecondForm(ByVal comp As String)
        _startOnSecondForm = True
    End Sub

    Protected Shared Function IsAmount(ByVal c As DataColumn) As Boolean
        ' Integer columns are not amounts, so they are neither summed nor kept on the totals form.
        Return c.DataType Is GetType(Decimal) OrElse c.DataType Is GetType(Double)
    End Function
#End Region

#Region "Drawing"
    Protected Shared Function Offset(ByVal twip As String) As Single
        ' Val reads the leading number: "12.5" and "12.5x" give 12.5, while "" or text give 0.
        Return CSng(Val(twip))
    End Function

    ''' <summary>Prints the batch for one copy, then empties it.</summary>
    Protected Sub PrintBatch(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                             ByVal twip2ndForm As String, ByVal paper As String, Optional ByVal landscape As Boolean = False)
        Try
            ' Drops a queued totals slot that PrintTotal never filled.
            Dim slots = Batch.Where(Function(s) Not s.IsTotals OrElse s.Row IsNot Nothing).ToList()
            ' The blank slot takes the first place on the first sheet, so the first real form
            ' lands in the second place.
            If _startOnSecondForm Then slots.Insert(0, New PrintSlot With {.IsBlank = True})
            ' Returning inside the Try still runs the Finally, so an empty batch is cleared and
            ' the flag is reset too.
            If slots.Count = 0 Then Return
            For Each s In slots
                ' A copy already set on a slot, as PrintW2 sets it, is kept.
                If s.Copy Is Nothing Then s.Copy = copy
            Next
            DrawSlots(output, "Form " & FormName & " Copy " & copy, slots, UpCount, 1, twipUpDown, twipLeftRight, twip2ndForm, paper, landscape)
        Catch ex As Exception
            ' The shared flag is set before the exception goes on to the caller; the Finally still
            ' empties the batch, so the forms have to be prepared again.
            BPrintError = True
            Throw
        Finally
            Batch.Clear()
            _startOnSecondForm = False
        End Try
    End Sub

    ''' <summary>Draws the slots perSheet a page, in the given number of columns, moved by the alignment offsets.</summary>
    Protected Sub DrawSlots(ByVal output As String, ByVal title As String, ByVal slots As List(Of PrintSlot), ByVal perSheet As Integer,
                            ByVal columns As Integer, ByVal twipUpDown As String, ByVal twipLeftRight As String, ByVal twip2ndForm As String,
                            ByVal paper As String, ByVal landscape As Boolean)
        ' Paper names starting with "Laser" get frames and captions drawn; Nothing or any other
        ' name gets the entries only.
        Dim laser = paper IsNot Nothing AndAlso paper.StartsWith("Laser")
        ' The left/right offset is used as given, while both vertical offsets are scaled by
        ' 100/120: "240" moves the forms down 200 units. dy2 moves only the places after the first
        ' one on a sheet.
        Dim dx = Offset(twipLeftRight), dy = Offset(twipUpDown) * 100 / 120, dy2 = Offset(twip2ndForm) * 100 / 120
        ' Five slots at two a sheet give three sheets, the last one half filled.
        Dim sheets = CInt(Math.Ceiling(slots.Count / perSheet))
        ' Three a sheet in one column gives three rows; four a sheet in two columns gives two.
        Dim rows = CInt(Math.Ceiling(perSheet / columns))
        RunDocument(output, title, landscape, sheets,
            Sub(g, sheet, bounds)
                Dim w = bounds.Width / columns, h = bounds.Height / rows
                For i = 0 To perSheet - 1
                    ' Index into the whole slot list; the check after it stops on a last sheet
                    ' that is only partly filled.
                    Dim n = sheet * perSheet + i
                    If n >= slots.Count Then Exit For
                    ' Places run across the columns first, then down. With two a sheet, one column
                    ' and 1000 units of height, each place is 500 high and the second starts at
                    ' Top + 500 + dy + dy2. Each area is 4 narrower and 8 shorter than its place,
                    ' leaving a gap.
                    Dim area As New RectangleF(bounds.Left + (i Mod columns) * w + dx, bounds.Top + (i \ columns) * h + dy + If(i > 0, dy2, 0), w - 4, h - 8)
                    ' A blank slot leaves its place empty.
                    If Not slots(n).IsBlank Then DrawForm(g, slots(n), area, slots(n).Copy, laser)
                Next
            End Sub)
    End Sub
    ''' <summary>
    ''' Draws pages through System.Drawing.Printing: "View" shows them in a print preview, any
    ''' other output sends them to the printer.
    ''' </summary>
    Protected Shared Sub RunDocument(ByVal output As String, ByVal title As String, ByVal landscape As Boolean, ByVal pageCount As Integer,
                                ByVal drawPage As Action(Of Graphics, Integer, RectangleF))
        ' The document is disposed only after the preview is closed or printing has finished.
        Using doc As New PrintDocument()
            doc.DocumentName = title
            doc.DefaultPageSettings.Landscape = landscape
            Dim page = 0
            ' The page counter is shared by both handlers; resetting it on BeginPrint makes each
            ' new rendering, such as printing from the preview, start again at page 0.
            AddHandler doc.BeginPrint, Sub(s, e) page = 0
            AddHandler doc.PrintPage,
                Sub(s, e)
                    ' Drawn in points scaled to hundredths of an inch: Mono's printing places text
                    ' in points whatever the page unit, so shapes and text only line up this way.
                    e.Graphics.PageUnit = GraphicsUnit.Point
                    e.Graphics.ScaleTransform(0.72F, 0.72F)
                    ' MarginBounds are in hundredths of an inch, which the scale above makes match
                    ' the drawing units.
                    drawPage(e.Graphics, page, e.MarginBounds)
                    page += 1
                    ' Pages stop after pageCount have been drawn.
                    e.HasMorePages = page < pageCount
                End Sub
            ' Only the exact text "View" opens the preview; any other value prints straight to the
            ' document's default printer with no dialog.
            If output = "View" Then
                Using preview As New PrintPreviewDialog() With {.Document = doc, .Text = "Print preview - " & title}
                    preview.ShowDialog()
                End Using
            Else
                doc.Print()
            End If
        End Using
    End Sub

    ''' <summary>Sizes in points, enlarged for the 0.72 scale the pages are drawn at.</summary>
    Protected Shared ReadOnly SmallFont As New Font("Arial", 6.5F / 0.72F)
    ''' <summary>
    ''' 8.5 / 0.72 is about 11.8, which comes out at 8.5 points once the 0.72 scale is applied.
    ''' </summary>
    Protected Shared ReadOnly ValueFont As New Font("Arial", 8.5F / 0.72F)
    Protected Shared ReadOnly TitleFont As New Font("Arial", 10.0F / 0.72F, FontStyle.Bold)

    Protected Shared Function CopyTitle(ByVal copy As String) As String
        ' B and B2 share a title; unknown copies print as "Copy " and the copy text.
        Select Case copy
            Case "A" : Return "Copy A For Internal Revenue Service Center"
            Case "B", "B2" : Return "Copy B For Recipient"
            Case "C" : Return "Copy C For Payer"
            Case "D" : Return "Copy D For Payer"
            Case "1" : Return "Copy 1 For State Tax Department"
            Case "2" : Return "Copy 2 To be filed with recipient's state income tax return"
            Case Else : Return "Copy " & copy
        End Select
    End Function

    Protected Shared Function FormatValue(ByVal row As DataRow, ByVal c As DataColumn) As String
        ' An empty row or a null gives "". Amounts print like "1,234.50", booleans as "X" or
        ' nothing, and dates as MM/dd/yyyy.
        If row Is Nothing OrElse IsDBNull(row(c)) Then Return ""
        If IsAmount(c) Then Return CDec(row(c)).ToString("#,##0.00")
        If c.DataType Is GetType(Boolean) Then Return If(CBool(row(c)), "X", "")
        If c.DataType Is GetType(DateTime) Then Return CDate(row(c)).ToString("MM/dd/yyyy")
        Return row(c).ToString().Trim()
    End Function

    Protected Shared Function TaxIdText(ByVal row As DataRow, ByVal column As String, ByVal mask As Boolean) As String
        Dim tin = DataEncryption.Decrypt(Text(row, column))
        ' "123456789" becomes "*****6789"; ids of four characters or fewer are shown as they are.
        If mask AndAlso tin.Length > 4 Then tin = New String("*"c, tin.Length - 4) & tin.Substring(tin.Length - 4)
        Return tin
    End Function

    ''' <summary>The form's boxes: its table's columns that hold entries.</summary>
    Protected Overridable Function BoxColumns(ByVal table As DataTable) As List(Of DataColumn)
        ' Reads only the form table's schema (LIMIT 0), on each call. It keeps the columns not
        ' listed in NoBox, compared case-insensitively, that also exist in the given table, in the
        ' form table's order. The given table's own columns are returned, so FormatValue can index
        ' that table's rows with them.
        Dim form = Query("SELECT * FROM " & TableName & " LIMIT 0;")
        Return form.Columns.Cast(Of DataColumn)().Where(Function(c) Not NoBox.Contains(c.ColumnName, StringComparer.OrdinalIgnoreCase) _
            AndAlso table.Columns.Contains(c.ColumnName)).Select(Function(c) table.Columns(c.ColumnName)).ToList()
    End Function

    ''' <summary>"AmtFederalTax" as "Amt Federal Tax".</summary>
    Protected Shared Function BoxLabel(ByVal column As String) As String
        ' Puts a space before a capital that follows a lowercase letter or digit, and before a
        ' digit that follows a letter: "StateCode1" becomes "State Code 1". A run of capitals such
        ' as "TWH" stays together.
        Return System.Text.RegularExpressions.Regex.Replace(column, "(?<=[a-z0-9])(?=[A-Z])|(?<=[A-Za-z])(?=[0-9])", " ")
    End Function

    ''' <summary>
    ''' Draws one form in its area: payer and recipient on the left, the boxes on the right.
    ''' Laser paper gets the form's frames and captions too; preprinted paper only the entries.
    ''' </summary>
    Protected Overridable Sub DrawForm(ByVal g As Graphics, ByVal slot As PrintSlot, ByVal area As RectangleF, ByVal copy As String, ByVal laser As Boolean)
        Dim row = slot.Row
        ' The left 42% of the area holds payer and recipient; the boxes share the rest.
        Dim left = area.Left, top = area.Top, half = area.Width * 0.42F
        If laser Then
            g.DrawRectangle(Pens.Black, area.Left, area.Top, area.Width, area.Height)
            g.DrawString("Form " & FormName, TitleFont, Brushes.Black, area.Right - 180, top + 2)
            g.DrawString(CopyTitle(copy), SmallFont, Brushes.Black, area.Right - 180, top + 18)
        End If
        ' A slot with no row, as a "99999" void slot has, prints only VOID, and only when it is
        ' not a totals slot.
        If row Is Nothing Then
            If Not slot.IsTotals Then g.DrawString("VOID", TitleFont, Brushes.Black, left + half, top + 4)
            Return
        End If
        ' Each flag is read only when the table has that column and the value is not null.
        Dim corrected = row.Table.Columns.Contains("IsCorrected") AndAlso Not IsDBNull(row("IsCorrected")) AndAlso CBool(row("IsCorrected"))
        Dim isVoid = row.Table.Columns.Contains("IsVoid") AndAlso Not IsDBNull(row("IsVoid")) AndAlso CBool(row("IsVoid"))
        If isVoid Then g.DrawString("X VOID", ValueFont, Brushes.Black, left + half, top + 2)
        If corrected Then g.DrawString("X CORRECTED", ValueFont, Brushes.Black, left + half + 70, top + 2)
        If slot.IsTotals Then g.DrawString("TOTALS", TitleFont, Brushes.Black, left + half, top + 2)

        ' Starts below the strip used by the title and flags.
        Dim y = top + 18
        ' Payer name and address lines are joined with blank parts left out; the city line is
        ' trimmed, so a missing city drops its comma.
        Dim lines As New List(Of String()) From {
            New String() {"PAYER'S name, street address, city, state, ZIP code, and telephone no.",
             String.Join(vbLf, {Text(row, "PayerName1"), Text(row, "PayerName2"), Text(row, "PayerAddress1"), Text(row, "PayerAddress2"),
             (Text(row, "PayerCity") & ", " & Text(row, "PayerState") & " " & Text(row, "PayerZip")).Trim(","c, " "c), Text(row, "PayerPhone")}.Where(Function(s) s <> ""))},
            New String() {"PAYER'S TIN", TaxIdText(row, "PayerTaxId", False)}}
        ' The totals form carries no recipient.
        If Not slot.IsTotals Then
            lines.Add({"RECIPIENT'S TIN", TaxIdText(row, "RecipTaxId", slot.MaskTin)})
            lines.Add({"RECIPIENT'S name", String.Join(vbLf, {RecipientName(row), Text(row, "RecipName2")}.Where(Function(s) s <> ""))})
            lines.Add({"Street address", String.Join(vbLf, {Text(row, "RecipAddress1"), Text(row, "RecipAddress2")}.Where(Function(s) s <> ""))})
            lines.Add({"City, state, and ZIP code", (Text(row, "RecipCity") & ", " & Text(row, "RecipState") & " " & Text(row, "RecipZip")).Trim(","c, " "c)})
        End If
        For Each l In lines
            ' The height is measured with the value wrapped to the left column's width, plus 10
            ' for the caption above it, so a multi-line value makes its frame taller.
            Dim h = g.MeasureString(l(1), ValueFont, CInt(half)).Height + 10
            If laser Then
                g.DrawRectangle(Pens.Gray, left, y, half, h)
                g.DrawString(l(0), SmallFont, Brushes.Black, left + 1, y)
            End If
            ' The value sits 9 units below its caption.
            g.DrawString(l(1), ValueFont, Brushes.Black, left + 3, y + 9)
            y += h
        Next

        Dim boxes = BoxColumns(row.Table)
        ' The totals row holds only summed amounts, so other boxes are left off.
        If slot.IsTotals Then boxes = boxes.Where(Function(c) IsAmount(c)).ToList()
        ' Above 40 boxes only those with a value are drawn, so large forms fit; otherwise empty
        ' boxes are drawn too.
        Dim filled = If(boxes.Count > 40, boxes.Where(Function(c) FormatValue(row, c) <> "").ToList(), boxes)
        ' Above 24 boxes they are laid out in three columns.
        Dim columns = If(filled.Count > 24, 3, 2)
        Dim boxWidth = (area.Width - half - 8) / columns
        Dim rowsPerColumn = CInt(Math.Ceiling(filled.Count / columns))
        ' Box height is capped at 24 and otherwise shared out over the area below a 36-unit
        ' header: 30 boxes in 3 columns give 10 a column, and 400 units of height give 36.4,
        ' capped to 24. Max(1) avoids dividing by zero when there are no boxes.
        Dim boxHeight = Math.Min(24.0F, (area.Height - 36) / Math.Max(1, rowsPerColumn))
        For i = 0 To filled.Count - 1
            ' Boxes fill a column top to bottom before moving to the next.
            Dim x = left + half + 6 + (i \ rowsPerColumn) * boxWidth
            Dim by = top + 34 + (i Mod rowsPerColumn) * boxHeight
            If laser Then
                g.DrawRectangle(Pens.Gray, x, by, boxWidth - 2, boxHeight)
                g.DrawString(BoxLabel(filled(i).ColumnName), SmallFont, Brushes.Black, x + 1, by)
            End If
            ' The value is drawn 40% of the way down its box, below the caption.
            g.DrawString(FormatValue(row, filled(i)), ValueFont, Brushes.Black, x + 3, by + boxHeight * 0.4F)
        Next
    End Sub

    ''' <summary>The recipient's instructions: one page naming the copy and each box of the form.</summary>
    Protected Sub PrintInstructions(ByVal output As String, ByVal copy As String, Optional ByVal landscape As Boolean = False)
        Dim form = Query("SELECT * FROM " & TableName & " LIMIT 0;")
        ' Since the schema table is checked against itself, every column outside NoBox is listed,
        ' labelled by BoxLabel.
        Dim boxes = BoxColumns(form).Select(Function(c) BoxLabel(c.ColumnName)).ToList()
        RunDocument(output, "Instructions for Form " & FormName, landscape, 1,
            Sub(g, page, bounds)
                g.DrawString("Instructions for Recipient - Form " & FormName & " (" & CopyTitle(copy) & ")", TitleFont, Brushes.Black, bounds.Left, bounds.Top)
                ' The box list is wrapped inside the page below the title line.
                g.DrawString("The form shows, box by box, what the payer reports to the IRS for you:" & vbLf & String.Join(vbLf, boxes),
                             ValueFont, Brushes.Black, New RectangleF(bounds.Left, bounds.Top + 24, bounds.Width, bounds.Height - 24))
            End Sub)
    End Sub
#End Region
End Class
