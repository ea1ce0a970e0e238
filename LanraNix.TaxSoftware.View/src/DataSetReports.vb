''' <summary>
''' The typed DataSet the reports bind to. It holds the import error table the report designer
''' binds to (vwExcelErrors); ReportContainer adds the report's own tables (Table1, Table2) at run
''' time.
''' </summary>
Public Class DataSetReports
    Inherits DataSet

    Public Sub New()
        DataSetName = "DataSetReports"
        Dim errors = Tables.Add("vwExcelErrors")
        errors.Columns.Add("Id", GetType(Long))
        errors.Columns.Add("FormType", GetType(String))
        errors.Columns.Add("RowNumber", GetType(Integer))
        errors.Columns.Add("ColumnName", GetType(String))
        errors.Columns.Add("ErrorDescription", GetType(String))
    End Sub

End Class
