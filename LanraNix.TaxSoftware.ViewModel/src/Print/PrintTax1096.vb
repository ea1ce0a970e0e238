''' <summary>
''' The 1096 that sends a payer's forms of one table to the IRS. The totals come from
''' QueryBuilder.Get1096DataForPrint.
''' </summary>
Public Class PrintTax1096
    Inherits PrintTaxSummary

    ''' <summary>TotalFormCount, TotalPrinted, FederalTaxWithheld and TotalReportedAmount of the payer's forms.</summary>
    Public Shared Property DtTax As New DataTable()

    Public Sub New(ByVal host As MdiHostVm)
        MyBase.New(host, "1096", "IrsFormData1096")
    End Sub

    ''' <summary>"IrsFormData1099Int" as "1099-INT", the form the 1096 names.</summary>
    Private Shared Function FormOfTable(ByVal taxFormTable As String) As String
        ' Strips the "IrsFormData" prefix and upper-cases the rest, so "IrsFormData1099Int" gives
        ' the key "1099INT" to match against the form descriptions.
        Dim key = taxFormTable.Replace("IrsFormData", "").ToUpper()
        ' Each IrsFormType description is compared with its hyphens removed and upper-cased. A
        ' description "1099-INT" becomes "1099INT", matches the key and is returned with its
        ' hyphen.
        For Each t In [Enum].GetValues(GetType(IrsFormType))
            Dim name = EnumUtil.GetEnumDescription(CType(t, IrsFormType))
            If name.Replace("-", "").ToUpper() = key Then Return name
        Next
        ' When no description matches, the key itself is returned: upper-case, with no hyphen.
        Return key
    End Function

    Public Sub RetrieveTaxData(ByVal taxFormTable As String, ByVal comp As String, ByVal isCorrected As Boolean, ByVal filingMethod As Integer)
        ' Val reads only the leading number of comp, so "12" and "12 Acme" both give 12, and a
        ' non-numeric comp gives 0.
        Dim filerId = CInt(Val(comp))
        ' DtTax is Shared, so the table read here replaces the one every PrintTax1096 instance
        ' sees.
        DtTax = Query(QueryBuilder.Get1096DataForPrint(filerId, taxFormTable, If(isCorrected, 1, 0), filingMethod))
        DtTax.Columns.Add("TotalPrinted", GetType(Integer))
        For Each row As DataRow In DtTax.Rows
            ' The count does not depend on the row. It counts the payer's forms in the table that
            ' are printed and not void, so each row gets the same value.
            row("TotalPrinted") = CInt(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, "SELECT COUNT(*) FROM " & taxFormTable & " frm
                INNER JOIN Recipient r ON r.Id = frm.RecipientId WHERE r.FilerId = @FilerId AND frm.IsPrinted = 1 AND frm.IsVoid = 0;",
                New SQLiteParameter() {Param("@FilerId", filerId)}))
        Next
    End Sub

    ''' <summary>The 1096 of the payer's forms: filingMethod 1 e-filed, 0 paper, 2 all; corrected 1 corrected forms only.</summary>
    Public Sub Prepare1096ByMethod(ByVal comp As String, ByVal taxFormTable As String, ByVal filingMethod As Integer, ByVal corrected As Integer)
        Dim data = Query(QueryBuilder.Get1096DataForPrint(CInt(Val(comp)), taxFormTable, corrected, filingMethod))
        ' With no totals row, no boxes are added and the 1096 stays empty.
        If data.Rows.Count = 0 Then Return
        Dim t = data.Rows(0)
        AddBox("FILER'S name", t("EntityName1"))
        ' Trim drops the trailing space left when AddressLine2 is blank.
        AddBox("Street address", (t("AddressLine1").ToString() & " " & t("AddressLine2").ToString()).Trim())
        ' Trimming commas and spaces cleans up missing parts. City "", state "NY" and ZIP "10001"
        ' give ", NY 10001", which becomes "NY 10001". All three blank give "".
        AddBox("City, state, ZIP code", (t("AddressCity").ToString() & ", " & t("AddressStateOrProvince").ToString() & " " & t("AddressPostalCode").ToString()).Trim(","c, " "c))
        AddBox("Name of person to contact", t("CompContactName"))
        AddBox("Telephone number", t("Phone"))
        AddBox("Email address", t("CompContactEmail"))
        AddBox("Fax number", t("Fax"))
        ' TaxId is held encrypted and is decrypted only for this box.
        AddBox("1 Employer identification number", DataEncryption.Decrypt(t("TaxId").ToString()))
        AddBox("3 Total number of forms", t("TotalFormCount"))
        AddAmount("4 Federal income tax withheld", t("FederalTaxWithheld"))
        AddAmount("5 Total amount reported with this Form 1096", t("TotalReportedAmount"))
        AddBox("6 Type of form", FormOfTable(taxFormTable))
        ' The CORRECTED box is marked only when corrected is exactly 1.
        If corrected = 1 Then AddBox("CORRECTED", "X")
    End Sub

    Public Sub RevertTaxFormToUnFinished(ByVal taxFormTable As String)
        ' There is no WHERE clause, so every row of the table is reset, whatever its payer.
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "UPDATE " & taxFormTable & " SET IsFinished = 0;")
    End Sub
    Public Sub ConvertListOfFinishedTaxForm(ByVal taxFormTable As String, ByVal recip As String, ByVal trans As String)
        ' A null ClientId counts as "" and both sides are trimmed, so an empty trans matches the
        ' forms that have no ClientId.
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "UPDATE " & taxFormTable & " SET IsFinished = 1 WHERE RecipientId = @RecipientId AND IfNull(Trim(ClientId), '') = @ClientId;",
            New SQLiteParameter() {Param("@RecipientId", Val(recip)), Param("@ClientId", Trim(trans))})
    End Sub
    Public Sub ConvertAllToFinished(ByVal taxFormTable As String)
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, "UPDATE " & taxFormTable & " SET IsFinished = 1;")
    End Sub

    Public Sub Print1096(ByVal output As String, ByVal copy As String, ByVal twipUpDown As String, ByVal twipLeftRight As String, ByVal paper As String)
        PrintSummary(output, "", twipUpDown, twipLeftRight, paper)
    End Sub
End Class
