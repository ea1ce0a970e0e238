''' <summary>
''' The data of the e-file window (EfileForms): the payers and the finished forms of a form type, the
''' payers and recipients to export, the rows sent to the e-file service, and the local marks of what
''' it took (IsEfile on a form, the exported flag CompIsSelfComp and TempExportPayer on an export).
''' Tax ids are read back decrypted, as the service and the lists show them.
''' </summary>
Public Class EfileFormsVm
    ''' <summary>The form types QueryBuilder's e-file texts know.</summary>
    Public ReadOnly FormTypes As String() = {"W-2", "1099-MISC", "1099-DIV", "1099-INT", "1099-B", "1099-C", "1099-R", "1099-S", "1098", "1098-T", "1095-B", "1095-C"}
    ''' <summary>The sort labels QueryBuilder's list texts know.</summary>
    Public ReadOnly SortOptions As String() = {"TIN", "First Name", "Last Name", "Company Name"}

    ''' <summary>The e-file account the preparer signed in with (UserId, InstallGuid) and its site (PartnerWebsite).</summary>
    Public Function SignedInAccount() As DataRow
        Return Query("SELECT UserId, InstallGuid, PartnerWebsite FROM Preparer ORDER BY Id LIMIT 1").Rows(0)
    End Function

    Private Shared Function Query(ByVal sql As String) As DataTable
        Return DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, sql).Tables(0)
    End Function

    ''' <summary>Payers (Id, EntityName1) with finished forms of the type: isEfile 0 not e-filed, 1 e-filed, 2 all.</summary>
    Public Function PayersWithForms(ByVal formType As String, ByVal isEfile As Integer) As DataTable
        Return Query(QueryBuilder.GetPayerByFormType(formType, isEfile))
    End Function

    ''' <summary>A payer's forms of the type (fid, TaxIdAndEntityName) by e-file state.</summary>
    Public Function FormsOfPayer(ByVal formType As String, ByVal filerId As Integer, ByVal isEfile As Integer, ByVal sort As String) As DataTable
        Return WithPlainTaxId(Query(QueryBuilder.GetEmployeeByFormType(formType, filerId, isEfile, sort)))
    End Function

    ''' <summary>Payers (Id, EntityName1) by exported state: 0 not exported, 1 exported, 2 all.</summary>
    Public Function PayersToExport(ByVal isExport As Integer) As DataTable
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.ResetBusinessEntityExport())
        Return Query(QueryBuilder.GetPayersToExport(isExport))
    End Function

    ''' <summary>A payer's recipients not exported yet (fid = recipient id, TaxIdAndEntityName).</summary>
    Public Function RecipientsToExport(ByVal filerId As Integer, ByVal sort As String) As DataTable
        Return WithPlainTaxId(Query(QueryBuilder.GetEmployeeToExport(filerId, 0, sort)))
    End Function

    ''' <summary>The payers exported so far (PId, PName).</summary>
    Public Function ExportedPayers() As DataTable
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.CreateExportPayer())
        Return Query(QueryBuilder.GetExportedPayerList())
    End Function

    ''' <summary>A payer's exported recipients, with a TaxIdAndEntityName column to list them by.</summary>
    Public Function ExportedRecipients(ByVal filerId As Integer) As DataTable
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.CreateExportPayer())
        Dim table = Query(QueryBuilder.GetExportedRecipientList(EntityOf(filerId)))
        table.Columns.Add("TaxIdAndEntityName", GetType(String), "TIN + '-' + [Full Name] + ' ' + [Alternate Name]")
        Return table
    End Function

    ''' <summary>
    ''' The rows to e-file: the chosen forms (formIds) or all not e-filed forms of the chosen payers
    ''' (filerIds), payer and recipient TINs decrypted.
    ''' </summary>
    Public Function FormsToSend(ByVal formType As String, ByVal formIds As IEnumerable(Of Integer), ByVal filerIds As IEnumerable(Of Integer)) As DataTable
        Dim sqls = formIds.Select(Function(id) QueryBuilder.GetTaxDataByRecipient(formType, id)).
            Concat(filerIds.Select(Function(id) QueryBuilder.GetTaxDataByFiler(formType, id, 0)))
        Return Combined(sqls)
    End Function

    ''' <summary>Marks the forms the service took as e-filed.</summary>
    Public Sub MarkEfiled(ByVal formType As String, ByVal formIds As IEnumerable(Of Integer))
        For Each id In formIds
            DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.UpdateFormToEfile(formType, id, 1, 0))
        Next
    End Sub

    ''' <summary>
    ''' The rows to export: the chosen recipients (recipientIds) or all recipients of the chosen
    ''' payers (filerIds); Id is the recipient's entity, PId the payer's.
    ''' </summary>
    Public Function RecipientsToSend(ByVal recipientIds As IEnumerable(Of Integer), ByVal filerIds As IEnumerable(Of Integer)) As DataTable
        Dim sqls = recipientIds.Select(Function(id) QueryBuilder.CollectRecipientsToExport(id)).
            Concat(filerIds.Select(Function(id) QueryBuilder.CollectRecipientsOfPayerToExport(id)))
        Return Combined(sqls)
    End Function

    ''' <summary>
    ''' Records the rows the service took: each recipient's entity flagged exported and listed in
    ''' TempExportPayer; with markPayers the payers' entities are flagged too.
    ''' </summary>
    Public Sub MarkExported(ByVal rows As DataTable, ByVal acceptedIds As IEnumerable(Of Integer), ByVal markPayers As Boolean)
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.CreateExportPayer())
        For Each row As DataRow In rows.Rows
            Dim id = CInt(row("Id"))
            If Not acceptedIds.Contains(id) Then Continue For
            DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.UpdateBusinessEntityExport(id, 1))
            If markPayers Then DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.UpdateBusinessEntityExport(CInt(row("PId")), 1))
            DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.DeleteTempExportData(id))
            DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString,
                "INSERT INTO TempExportPayer (PId, Id, PFIN, PName, RFIN, RName1, RName2) VALUES (@PId, @Id, @PFIN, @PName, @RFIN, @RName1, @RName2)",
                {"PId", "Id", "PFIN", "PName", "RFIN", "RName1", "RName2"}.Select(Function(c) New SQLiteParameter("@" & c, row(c))).ToArray())
        Next
    End Sub

    ''' <summary>
    ''' The "Efile" report's rows: the e-filed forms of the payers (TIN, names, payer, FormType), the
    ''' TIN decrypted as the report shows it.
    ''' </summary>
    Public Function EfiledList(ByVal formType As String, ByVal filerIds As IEnumerable(Of Integer)) As DataTable
        Return ReportTable(filerIds.Select(Function(id) QueryBuilder.GetEmployeeEfileByFilter(formType, id)), "TIN")
    End Function

    ''' <summary>The "Export" report's rows: the payers' exported recipients (TIN, Full Name, Alternate Name).</summary>
    Public Function ExportedList(ByVal filerIds As IEnumerable(Of Integer)) As DataTable
        Return ReportTable(filerIds.Select(Function(id) QueryBuilder.GetExportedRecipientList(EntityOf(id))), Nothing)
    End Function

    Private Shared Function EntityOf(ByVal filerId As Integer) As Integer
        Return CInt(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, "SELECT FilerEntityId FROM Filer WHERE Id = @Id",
                                                New SQLiteParameter() {New SQLiteParameter("@Id", filerId)}))
    End Function

    ''' <summary>The rows of the statements as the report's Table1, the encrypted column (if any) decrypted.</summary>
    Private Shared Function ReportTable(ByVal statements As IEnumerable(Of String), ByVal encrypted As String) As DataTable
        Dim result As New DataTable("Table1")
        For Each statement As String In statements
            result.Merge(Query(statement))
        Next
        If encrypted IsNot Nothing Then
            For Each row As DataRow In result.Rows
                row(encrypted) = DataEncryption.Decrypt(row(encrypted).ToString())
            Next
        End If
        Return result
    End Function

    Private Shared Function Combined(ByVal sqls As IEnumerable(Of String)) As DataTable
        Dim result As DataTable = Nothing
        For Each statement As String In sqls
            Dim table = Query(statement)
            If result Is Nothing Then result = table Else result.Merge(table)
        Next
        If result Is Nothing Then Return New DataTable()
        For Each row As DataRow In result.Rows
            row("PFIN") = DataEncryption.Decrypt(row("PFIN").ToString())
            row("RFIN") = DataEncryption.Decrypt(row("RFIN").ToString())
        Next
        Return result
    End Function

    ''' <summary>The list label starts with the stored (encrypted) TaxId and a hyphen: show it decrypted.</summary>
    Private Shared Function WithPlainTaxId(ByVal table As DataTable) As DataTable
        For Each row As DataRow In table.Rows
            Dim label = row("TaxIdAndEntityName").ToString()
            Dim cut = label.IndexOf("-"c)
            If cut > 0 Then row("TaxIdAndEntityName") = DataEncryption.Decrypt(label.Substring(0, cut)) & label.Substring(cut)
        Next
        Return table
    End Function
End Class
