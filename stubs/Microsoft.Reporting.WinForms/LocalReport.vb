' Stand-in for the report renderer Microsoft.Reporting.WinForms (not available here): only the members the program calls.

''' <summary>The report a ReportViewer shows: its definition (a file or an embedded resource) and its data sources.</summary>
Public Class LocalReport
    Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
    Public Property ReportPath As String
    Public Property ReportEmbeddedResource As String

    ''' <summary>The report's name: the file name of its definition, without the extension.</summary>
    Public ReadOnly Property DisplayName As String
        Get
            Dim definition = If(String.IsNullOrEmpty(ReportPath), ReportEmbeddedResource, ReportPath)
            If String.IsNullOrEmpty(definition) Then Return ""
            definition = definition.Replace("\"c, "/"c)
            definition = definition.Substring(definition.LastIndexOf("/"c) + 1)
            If definition.EndsWith(".rdlc", StringComparison.OrdinalIgnoreCase) Then definition = definition.Substring(0, definition.Length - 5)
            ' An embedded resource is named Namespace.Name.rdlc: keep the last part.
            If String.IsNullOrEmpty(ReportPath) Then definition = definition.Substring(definition.LastIndexOf("."c) + 1)
            Return definition
        End Get
    End Property
End Class
