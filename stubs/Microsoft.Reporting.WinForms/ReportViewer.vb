' Stand-in for the report renderer Microsoft.Reporting.WinForms (not available here): only the members the program calls.
' It renders no report layout: it shows the report's name and the bound rows of each data source in a grid.

''' <summary>Shows a local report: a title with the report's name, then one grid per data source.</summary>
Public Class ReportViewer
    Inherits ContainerControl

    ' The title band is as tall as the renderer's toolbar, so controls the host lays over it cover no rows.
    Private ReadOnly _title As New Label With {.Name = "lblReportTitle", .Dock = DockStyle.Top, .Height = 66,
        .TextAlign = Drawing.ContentAlignment.MiddleLeft, .Padding = New Padding(8, 0, 0, 0),
        .Font = New Drawing.Font(Drawing.SystemFonts.DefaultFont.FontFamily, 12, Drawing.FontStyle.Bold)}
    Private ReadOnly _pages As New Panel With {.Name = "pnlReport", .Dock = DockStyle.Fill, .AutoScroll = True}

    Public Property ProcessingMode As ProcessingMode = ProcessingMode.Local
    Private _localReport As New LocalReport
    Public Property ShowCredentialPrompts As Boolean = True
    Public Property ShowDocumentMapButton As Boolean = True
    Public Property ShowExportButton As Boolean = True
    Public Property ShowFindControls As Boolean = True
    Public Property ShowParameterPrompts As Boolean = True
    Public Property ShowPromptAreaButton As Boolean = True

    Public Sub New()
        Controls.Add(_pages)
        Controls.Add(_title)
    End Sub

    Public ReadOnly Property LocalReport As LocalReport
        Get
            Return _localReport
        End Get
    End Property

    ''' <summary>Drops the report and what is shown, as after the viewer was made.</summary>
    Public Sub Reset()
        _localReport = New LocalReport
        ProcessingMode = ProcessingMode.Local
        Clear()
    End Sub

    ''' <summary>Shows the report again from its data sources as they are now.</summary>
    Public Sub RefreshReport()
        Clear()
        _title.Text = LocalReport.DisplayName
        ' One data source fills the viewer; several are stacked, each in a band of its own.
        Dim sources = LocalReport.DataSources.Where(Function(d) d.Value IsNot Nothing).ToList()
        For Each source In sources
            Dim grid As New DataGridView With {.Name = source.Name, .ReadOnly = True, .AllowUserToAddRows = False,
                .AllowUserToDeleteRows = False, .RowHeadersVisible = False,
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells,
                .Dock = If(sources.Count = 1, DockStyle.Fill, DockStyle.Top), .Height = 240}
            _pages.Controls.Add(grid)
            grid.BringToFront()
            grid.DataSource = source.Value
        Next
    End Sub

    Private Sub Clear()
        _title.Text = ""
        For Each grid In _pages.Controls.OfType(Of DataGridView)().ToList()
            _pages.Controls.Remove(grid)
            grid.Dispose()
        Next
    End Sub
End Class
