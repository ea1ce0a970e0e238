' Stand-in for the report renderer Microsoft.Reporting.WinForms (not available here): only the members the program calls.

''' <summary>A named data source of a report: a DataTable, a DataView, a BindingSource or any list.</summary>
Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object

    Public Sub New()
    End Sub

    Public Sub New(ByVal name As String, ByVal value As Object)
        Me.Name = name
        Me.Value = value
    End Sub
End Class
