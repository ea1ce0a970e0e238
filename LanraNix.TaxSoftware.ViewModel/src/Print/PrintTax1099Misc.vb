Imports System.Windows.Forms

Partial Public Class PrintTax1099Misc
    ''' <summary>As the other forms' lists; processIds "1" keeps the forms with nonemployee compensation (NEC), "0" those without.</summary>
    Public Overloads Sub PopulateRecipientsForPrinting(ByVal filerId As Integer, ByVal lstToPrint As ListBox, ByVal lstPrinted As ListBox,
            ByVal formName As String, ByVal sortBy As String, ByVal search As String, ByVal isCorrected As Boolean,
            ByVal filingMethod As Integer, ByVal isAddress As Boolean, ByVal processIds As String)
        Dim where = "WHERE r.FilerId = @FilerId"
        If isCorrected Then where &= " AND frm.IsCorrected = 1"
        ' IfNull treats a missing NEC amount as 0. Such forms fall in the "0" list, never in the
        ' "1" list.
        If processIds = "1" Then where &= " AND IfNull(frm.AmtNONEeCompensatiON, 0) <> 0"
        If processIds = "0" Then where &= " AND IfNull(frm.AmtNONEeCompensatiON, 0) = 0"
        ' Any processIds other than "1" or "0" adds no NEC condition, so every form of the payer
        ' is listed.
        FillLists(where, filerId, lstToPrint, lstPrinted, sortBy, search, filingMethod, isAddress)
    End Sub
End Class
