Imports System.Windows.Forms

''' <summary>
''' The 1095 forms, one a page. A continuation prints only the covered individuals past
''' the first page's lines (1095-B from line 29, 1095-C from line 23).
''' </summary>
Public MustInherit Class PrintTaxAca
    Inherits PrintTaxBase

    ''' <summary>
    ''' The first covered-individual line a continuation page prints. It is also the line number in
    ''' the L{n}_FirstName column that PopulateContinuation tests.
    ''' </summary>
    Private ReadOnly _continuationLine As Integer
    ''' <summary>
    ''' Set only while PrintAca runs. BoxColumns reads it to choose between all boxes and the
    ''' continuation boxes.
    ''' </summary>
    Private _continuation As Boolean

    Protected Sub New(ByVal host As MdiHostVm, ByVal formName As String, ByVal tableName As String, ByVal continuationLine As Integer)
        MyBase.New(host, formName, tableName, 1)
        _continuationLine = continuationLine
    End Sub

    ''' <summary>The forms whose covered individuals go on past the first page.</summary>
    Protected Sub PopulateContinuation(ByVal filerId As Integer, ByVal lstToPrint As ListBox, ByVal lstPrinted As ListBox, ByVal sortBy As String,
            ByVal search As String, ByVal isCorrected As Boolean, ByVal filingMethod As Integer, ByVal isAddress As Boolean)
        ' For a 1095-C this builds the test on frm.L23_FirstName. A form is listed only when that
        ' line's first name is neither null nor blank after trimming, meaning it has individuals
        ' past the first page.
        Dim where = "WHERE r.FilerId = @FilerId AND IfNull(Trim(frm.L" & _continuationLine & "_FirstName), '') <> ''"
        If isCorrected Then where &= " AND frm.IsCorrected = 1"
        FillLists(where, filerId, lstToPrint, lstPrinted, sortBy, search, filingMethod, isAddress)
    End Sub

    Protected Overrides Function BoxColumns(ByVal table As DataTable) As List(Of DataColumn)
        Dim boxes = MyBase.BoxColumns(table)
        ' Outside a continuation print, the base class's boxes are returned unchanged.
        If Not _continuation Then Return boxes
        Return boxes.Where(Function(c)
                               ' Only columns named L or Is followed by two digits take part.
                               ' "L23_FirstName" gives 23 and is kept for a 1095-C,
                               ' "L22_FirstName" gives 22 and is dropped. Columns without that
                               ' pattern, such as the name and address boxes, are dropped as well.
                               Dim m = System.Text.RegularExpressions.Regex.Match(c.ColumnName, "^(?:L|Is)(\d\d)")
                               Return m.Success AndAlso CInt(m.Groups(1).Value) >= _continuationLine
                           End Function).ToList()
    End Function

    Protected Sub PrintAca(ByVal output As String, ByVal orientation As String, ByVal paper As String, ByVal copy As String,
                           ByVal continuation As String, ByVal twipUpDown As String, ByVal twipLeftRight As String)
        ' Only the exact text "True" turns the continuation on; any other text prints the normal
        ' pages.
        _continuation = (continuation = "True")
        ' The flag is set before PrintBatch, so any BoxColumns call made during the print sees it.
        ' Finally clears it even if PrintBatch throws, so later prints of this instance are not
        ' filtered.
        Try
            ' Only the exact text "Landscape" selects landscape; anything else is passed as False.
            PrintBatch(output, copy, twipUpDown, twipLeftRight, "0", paper, orientation = "Landscape")
        Finally
            _continuation = False
        End Try
    End Sub
End Class

Public Class PrintTax1095B
    Inherits PrintTaxAca
    Public Sub New(ByVal host As MdiHostVm)
        MyBase.New(host, "1095-B", "IrsFormData1095B", 29)
    End Sub
    Public Sub PopulateRecipientsForContinuation(ByVal filerId As Integer, ByVal lstToPrint As ListBox, ByVal lstPrinted As ListBox,
            ByVal formName As String, ByVal sortBy As String, ByVal search As String, ByVal isCorrected As Boolean,
            ByVal filingMethod As Integer, ByVal isAddress As Boolean)
        ' formName is not passed on; the filter and the two lists come from PopulateContinuation.
        PopulateContinuation(filerId, lstToPrint, lstPrinted, sortBy, search, isCorrected, filingMethod, isAddress)
    End Sub
    Public Sub Prepare1095B(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Print1095B(ByVal output As String, ByVal orientation As String, ByVal paper As String, ByVal copy As String,
                          ByVal continuation As String, ByVal twipUpDown As String, ByVal twipLeftRight As String)
        PrintAca(output, orientation, paper, copy, continuation, twipUpDown, twipLeftRight)
    End Sub
    Public Sub Print1095BInstructions(ByVal output As String, ByVal copy As String, ByVal orientation As String)
        PrintInstructions(output, copy, orientation = "Landscape")
    End Sub
    Public Sub SetPrinted1095B(ByVal recip As String, ByVal trans As String)
        ' SetPrinted with True marks the form printed; SetNotPrinted1095B passes False to undo it.
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1095B(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, False)
    End Sub
End Class

Public Class PrintTax1095C
    Inherits PrintTaxAca
    Public Sub New(ByVal host As MdiHostVm)
        MyBase.New(host, "1095-C", "IrsFormData1095C", 23)
    End Sub
    Public Sub PopulateRecipientsForContinuation(ByVal filerId As Integer, ByVal lstToPrint As ListBox, ByVal lstPrinted As ListBox,
            ByVal formName As String, ByVal sortBy As String, ByVal search As String, ByVal isCorrected As Boolean,
            ByVal filingMethod As Integer, ByVal isAddress As Boolean)
        PopulateContinuation(filerId, lstToPrint, lstPrinted, sortBy, search, isCorrected, filingMethod, isAddress)
    End Sub
    Public Sub Prepare1095C(ByVal comp As String, ByVal recip As String, ByVal trans As String)
        Prepare(comp, recip, trans)
    End Sub
    Public Sub Print1095C(ByVal output As String, ByVal orientation As String, ByVal paper As String, ByVal copy As String,
                          ByVal continuation As String, ByVal twipUpDown As String, ByVal twipLeftRight As String)
        PrintAca(output, orientation, paper, copy, continuation, twipUpDown, twipLeftRight)
    End Sub
    Public Sub Print1095CInstructions(ByVal output As String, ByVal copy As String, ByVal orientation As String)
        PrintInstructions(output, copy, orientation = "Landscape")
    End Sub
    Public Sub SetPrinted1095C(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1095C(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, False)
    End Sub
End Class

''' <summary>
''' The 1094 transmittals. Their lists are the payer's 1095 forms they transmit; a
''' printed transmittal marks those forms printed. The 1094 entries come from IrsFormData1094x.
''' </summary>
Public MustInherit Class PrintTax1094
    Inherits PrintTaxSummary

    ''' <summary>
    ''' The table the 1094 entries are read from. The 1095 forms table is what the base class lists
    ''' and marks printed.
    ''' </summary>
    Private ReadOnly _transmittalTable As String

    Protected Sub New(ByVal host As MdiHostVm, ByVal formName As String, ByVal formsTable As String, ByVal transmittalTable As String)
        MyBase.New(host, formName, formsTable)
        _transmittalTable = transmittalTable
    End Sub

    ''' <summary>
    ''' The caller supplies the form count; it is printed as given and not counted here.
    ''' </summary>
    Protected Sub Prepare1094(ByVal comp As String, ByVal recipientCount As Integer)
        AddPayerBoxes(PayerRow(comp))
        AddBox("Total number of Forms 1095 transmitted", recipientCount)
        ' Only the payer's newest entry row, the one with the highest Id, is printed; older rows
        ' are ignored.
        Dim entries = Query("SELECT * FROM " & _transmittalTable & " WHERE FilerId = @FilerId ORDER BY Id DESC LIMIT 1;", Param("@FilerId", Val(comp)))
        If entries.Rows.Count = 0 Then Return
        For Each c As DataColumn In entries.Columns
            ' TotalFormCount is skipped because the total box already comes from recipientCount.
            ' Id and FilerId are keys, not boxes.
            If c.ColumnName = "Id" OrElse c.ColumnName = "FilerId" OrElse c.ColumnName = "TotalFormCount" Then Continue For
            Dim value = FormatValue(entries.Rows(0), c)
            ' Columns whose formatted value is "" produce no box.
            If value <> "" Then AddBox(BoxLabel(c.ColumnName), value)
        Next
    End Sub
End Class

Public Class PrintTax1094B
    Inherits PrintTax1094
    Public Sub New(ByVal host As MdiHostVm)
        ' The 1094-B lists and marks 1095-B forms, while its entries come from IrsFormData1094B.
        MyBase.New(host, "1094-B", "IrsFormData1095B", "IrsFormData1094B")
    End Sub
    Public Sub Prepare1094B(ByVal comp As String, ByVal recipientCount As Integer)
        Prepare1094(comp, recipientCount)
    End Sub
    Public Sub Print1094B(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String, ByVal paper As String)
        PrintSummary(output, "", twipUpDown, twipLeftRight, paper)
    End Sub
    Public Sub SetPrinted1094B(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1094B(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, False)
    End Sub
End Class

Public Class PrintTax1094C
    Inherits PrintTax1094
    Public Sub New(ByVal host As MdiHostVm)
        MyBase.New(host, "1094-C", "IrsFormData1095C", "IrsFormData1094C")
    End Sub
    Public Sub Prepare1094C(ByVal comp As String, ByVal recipientCount As Integer)
        Prepare1094(comp, recipientCount)
    End Sub
    ''' <summary>page is "Page 1", "Page 2", "Page 3" or "" (all).</summary>
    Public Sub Print1094C(ByVal output As String, ByVal twipUpDown As String, ByVal twipLeftRight As String, ByVal paper As String, ByVal page As String)
        ' The page text is passed through to PrintSummary unchanged.
        PrintSummary(output, "", twipUpDown, twipLeftRight, paper, page)
    End Sub
    Public Sub SetPrinted1094C(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, True)
    End Sub
    Public Sub SetNotPrinted1094C(ByVal recip As String, ByVal trans As String)
        SetPrinted(recip, trans, False)
    End Sub
End Class
