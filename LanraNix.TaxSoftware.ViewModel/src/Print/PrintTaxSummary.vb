Imports System.Drawing

''' <summary>
''' A transmittal or summary form (W-3, W-3C, 1096, 1094-B, 1094-C): one page of captioned
''' boxes for the payer, drawn at the alignment offsets.
''' </summary>
Public MustInherit Class PrintTaxSummary
    Inherits PrintTaxBase

    ''' <summary>The boxes to print: caption and entry, in order.</summary>
    Protected ReadOnly Boxes As New List(Of KeyValuePair(Of String, String))

    Protected Sub New(ByVal host As MdiHostVm, ByVal formName As String, ByVal tableName As String)
        MyBase.New(host, formName, tableName, 1)
    End Sub

    Protected Sub AddBox(ByVal caption As String, ByVal value As Object)
        Dim text As String
        If value Is Nothing OrElse IsDBNull(value) Then
            text = ""
        ElseIf TypeOf value Is Decimal OrElse TypeOf value Is Double Then
            text = CDec(value).ToString("#,##0.00")
        Else
            text = value.ToString().Trim()
        End If
        Boxes.Add(New KeyValuePair(Of String, String)(caption, text))
    End Sub

    ''' <summary>Adds a dollar amount, whatever numeric type the query gave it.</summary>
    Protected Sub AddAmount(ByVal caption As String, ByVal value As Object)
        AddBox(caption, If(value Is Nothing OrElse IsDBNull(value), value, CObj(CDec(value))))
    End Sub

    ''' <summary>Adds the payer's name, address and tax id from a row with the Payer* columns.</summary>
    Protected Sub AddPayerBoxes(ByVal payer As DataRow)
        If payer Is Nothing Then Return
        AddBox("Name of filer", Text(payer, "PayerName1"))
        AddBox("Street address", (Text(payer, "PayerAddress1") & " " & Text(payer, "PayerAddress2")).Trim())
        AddBox("City, state, ZIP code", (Text(payer, "PayerCity") & ", " & Text(payer, "PayerState") & " " & Text(payer, "PayerZip")).Trim(","c, " "c))
        AddBox("Employer identification number", TaxIdText(payer, "PayerTaxId", False))
        AddBox("Telephone number", Text(payer, "PayerPhone"))
    End Sub

    Protected Function PayerRow(ByVal comp As String) As DataRow
        Dim t = ReadPayer(comp)
        Return If(t.Rows.Count > 0, t.Rows(0), Nothing)
    End Function

    ''' <summary>Prints the prepared boxes on one page, then empties them.</summary>
    Protected Sub PrintSummary(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String,
                               ByVal paper As String, Optional ByVal page As String = "", Optional ByVal landscape As Boolean = False)
        Dim items = Boxes.ToList()
        Boxes.Clear()
        If items.Count = 0 Then Return
        Dim laser = paper IsNot Nothing AndAlso paper.StartsWith("Laser")
        Dim dx = Offset(twipLeftRight), dy = Offset(twipUpDown) * 100 / 120
        RunDocument(output, "Form " & FormName, landscape, 1,
            Sub(g, sheet, bounds)
                Dim title = "Form " & FormName & If(page <> "", " " & page, "") & If(copy <> "", "  " & CopyTitle(copy), "")
                g.DrawString(title, TitleFont, Brushes.Black, bounds.Left + dx, bounds.Top + dy)
                Dim w = bounds.Width / 2, h = 30.0F
                For i = 0 To items.Count - 1
                    Dim x = bounds.Left + dx + (i Mod 2) * w
                    Dim y = bounds.Top + dy + 24 + (i \ 2) * h
                    If laser Then
                        g.DrawRectangle(Pens.Gray, x, y, w - 4, h)
                        g.DrawString(items(i).Key, SmallFont, Brushes.Black, x + 1, y)
                    End If
                    g.DrawString(items(i).Value, ValueFont, Brushes.Black, x + 3, y + 11)
                Next
            End Sub)
    End Sub
End Class
