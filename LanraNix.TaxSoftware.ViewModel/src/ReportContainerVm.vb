''' <summary>
''' The data of the report ReportContainer shows. LoadReport fills Dt (Table1) and, for the reports
''' with a second page, Dt2 (Table2) before the container is shown; the report files are read from
''' ReportFolder beside the program.
''' </summary>
Public Class ReportContainerVm
    Inherits BaseVm

    Public Shared Dt As DataTable
    Public Shared Dt2 As DataTable
    Public Shared ReportFolder As String = "Reports"

    ''' <summary>The form types of the Summary and Totals reports and the table that holds each.</summary>
    Private Shared ReadOnly FormTables As New Dictionary(Of String, String) From {
        {"1098", "IrsFormData1098"}, {"1098-E", "IrsFormData1098E"}, {"1098-T", "IrsFormData1098T"},
        {"1095-B", "IrsFormData1095B"}, {"1095-C", "IrsFormData1095C"},
        {"1099-A", "IrsFormData1099A"}, {"1099-B", "IrsFormData1099b"}, {"1099-C", "IrsFormData1099C"},
        {"1099-CAP", "IrsFormData1099CAP"}, {"1099-DIV", "IrsFormData1099Div"}, {"1099-G", "IrsFormData1099G"},
        {"1099-INT", "IrsFormData1099Int"}, {"1099-LTC", "IrsFormData1099Ltc"}, {"1099-MISC", "IrsFormData1099Misc"},
        {"1099-OID", "IrsFormData1099OID"}, {"1099-PATR", "IrsFormData1099Patr"}, {"1099-Q", "IrsFormData1099Q"},
        {"1099-R", "IrsFormData1099R"}, {"1099-S", "IrsFormData1099S"}, {"1099-SA", "IrsFormData1099SA"},
        {"3921", "IrsFormData3921"}, {"3922", "IrsFormData3922"}, {"5498", "IrsFormData5498"},
        {"5498-ESA", "IrsFormData5498ESA"}, {"5498-SA", "IrsFormData5498SA"}, {"W-2G", "IrsFormDataW2G"},
        {"W-2", "IrsFormDataW2"}}

    ''' <summary>The form types a report can be run for: every type for Summary, all but the 1095s for Totals.</summary>
    Public Shared Function GetReportForms(ByVal report As String) As List(Of String)
        Return FormTables.Keys.Where(Function(f) report <> "Totals Report" OrElse Not f.StartsWith("1095")).ToList()
    End Function

    ''' <summary>
    ''' Fills Dt (and Dt2) for a report named as ReportContainer names it; form is the form type
    ''' of the Summary and Totals reports.
    ''' </summary>
    Public Sub LoadReport(ByVal report As String, Optional ByVal form As String = "")
        Dt2 = Nothing
        Select Case report
            Case "Master Database Report"
                Dt = GetTable(QueryBuilder.GetPayersReport(), "Table1")
                Dt2 = GetTable(QueryBuilder.GetPayeesReport(), "Table2")
            Case "Payer/Recipient Report", "Company/Employee Report"
                Dt = GetTable(QueryBuilder.GetPayerRecipientReport(), "Table1")
            Case "Summary Report"
                Dt = GetTable(QueryBuilder.GetFormSummaryReport(FormTables(form)), "Table1", Finished())
                ' The 1095 continuation page reads the same forms (their later covered individuals).
                If form.StartsWith("1095") Then
                    Dt2 = Dt.Copy()
                    Dt2.TableName = "Table2"
                End If
            Case "Totals Report"
                Dim table = FormTables(form)
                Dim columns = GetTable(QueryBuilder.GetTableColumns(table), "Columns")
                Dim amounts = columns.Rows.Cast(Of DataRow)().
                    Where(Function(c) c("type").ToString().StartsWith("DECIMAL", StringComparison.OrdinalIgnoreCase)).
                    Select(Function(c) c("name").ToString())
                Dt = GetTable(QueryBuilder.GetFormTotalsReport(table, amounts), "Table1", Finished())
            Case "Error"
                Dt = GetTable(QueryBuilder.GetImportErrorsReport(), "Table1")
            Case Else
                Throw New ArgumentException("No report named " & report & ".", NameOf(report))
        End Select
    End Sub

    Private Shared Function Finished() As SQLiteParameter()
        Return {New SQLiteParameter("@IsFinished", True)}
    End Function

    Private Shared Function GetTable(ByVal sql As String, ByVal name As String, Optional ByVal parameters As SQLiteParameter() = Nothing) As DataTable
        Dim table = DbUtils.ExecuteSqLiteDataset(ConnectionString, sql, parameters).Tables(0)
        table.TableName = name
        Return table
    End Function
End Class
