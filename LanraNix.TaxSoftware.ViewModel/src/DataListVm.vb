Imports System.Data.SQLite
Imports System.Windows.Forms

''' <summary>
''' The lists of the data-entry window (DataList) for one form type and payer: the recipients with
''' no form of the type yet (not ready to file), and the forms saved (ready to file, one row a
''' form). The rows carry the grids' columns: Id (the recipient), RecipientTIN (decrypted),
''' RecipientFirstName, RecipientLastName, RecipientCompanyName, then RecipId (the recipient) or
''' ClientId (the form's transaction code).
''' A search text keeps the rows whose TIN or names contain it; a sort column (the not-ready
''' grid's column index, the ready grid's column name) orders them; -1 or "" keeps the order read.
''' Filing methods are DataList's codes: 0 e-filed forms, 1 paper forms, 2 all.
''' </summary>
Public Class DataListVm
    Inherits BaseVm

    Public ReadOnly Property FormType As IrsFormType

    Public Sub New(ByVal formType As IrsFormType)
        Me.FormType = formType
    End Sub

    ''' <summary>
    ''' The table of a form type's forms. The transmittals list the forms they sum up: W-3 the
    ''' W-2s, W-3C the W-2Cs, 1094-B/C the 1095-B/Cs. The 1096 has none (Nothing).
    ''' </summary>
    Public Shared Function FormTable(ByVal formType As IrsFormType) As String
        Select Case formType
            Case IrsFormType._W3 : Return "IrsFormDataW2"
            Case IrsFormType._W3C : Return "IrsFormDataW2c"
            Case IrsFormType._1094B : Return "IrsFormData1095B"
            Case IrsFormType._1094C : Return "IrsFormData1095C"
            Case IrsFormType._1096, IrsFormType.None, IrsFormType.NotSet : Return Nothing
        End Select
        Return "IrsFormData" & formType.ToString().Substring(1)
    End Function

    Public Sub PopulateNotFillRecipients(ByVal filerId As Integer, ByVal grid As DataGridView, ByVal colIndex As Integer)
        PopulateNotFillRecipientsChange(filerId, grid, String.Empty, colIndex)
    End Sub

    Public Sub PopulateNotFillRecipientsChange(ByVal filerId As Integer, ByVal grid As DataGridView, ByVal searchText As String, ByVal colIndex As Integer)
        Dim sortBy = If(colIndex >= 0 AndAlso colIndex < grid.Columns.Count, grid.Columns(colIndex).DataPropertyName, "")
        Bind(grid, LoadRows(AddressOf QueryBuilder.GetNotFilledRecipients, FormTable(FormType), filerId, 2), searchText, sortBy)
    End Sub

    Public Sub PopulateFilledRecipients(ByVal filerId As Integer, ByVal grid As DataGridView, ByVal filingMethod As Integer, ByVal colName As String)
        Bind(grid, LoadRows(AddressOf QueryBuilder.GetFilledRecipients, FormTable(FormType), filerId, filingMethod), String.Empty, SortColumn(grid, colName))
    End Sub

    Public Sub PopulateFilledRecipientsChange(ByVal filerId As Integer, ByVal grid As DataGridView, ByVal searchText As String, ByVal colName As String)
        Bind(grid, LoadRows(AddressOf QueryBuilder.GetFilledRecipients, FormTable(FormType), filerId, 2), searchText, SortColumn(grid, colName))
    End Sub

    ''' <summary>The W-2C forms (W-2C and W-3C).</summary>
    Public Sub PopulateW2CFilledRecipients(ByVal filerId As Integer, ByVal grid As DataGridView, ByVal filingMethod As Integer, ByVal colName As String)
        Bind(grid, LoadRows(AddressOf QueryBuilder.GetFilledRecipients, FormTable(IrsFormType._W3C), filerId, filingMethod), String.Empty, SortColumn(grid, colName))
    End Sub

    Public Sub PopulateFilledW2CRecipientsChange(ByVal filerId As Integer, ByVal grid As DataGridView, ByVal searchText As String, ByVal colName As String)
        Bind(grid, LoadRows(AddressOf QueryBuilder.GetFilledRecipients, FormTable(IrsFormType._W3C), filerId, 2), searchText, SortColumn(grid, colName))
    End Sub

    ''' <summary>Writes each grid's number of rows into the label under it.</summary>
    Public Sub SetRecordCount(ByVal grid1 As DataGridView, ByVal label1 As Label, ByVal grid2 As DataGridView, ByVal label2 As Label)
        label1.Text = "Records: " & grid1.Rows.Count
        label2.Text = "Records: " & grid2.Rows.Count
    End Sub

    Private Shared Function SortColumn(ByVal grid As DataGridView, ByVal colName As String) As String
        If String.IsNullOrEmpty(colName) OrElse Not grid.Columns.Contains(colName) Then Return String.Empty
        Return grid.Columns(colName).DataPropertyName
    End Function

    Private Shared Function LoadRows(ByVal sql As Func(Of String, String), ByVal table As String, ByVal filerId As Integer, ByVal filingMethod As Integer) As DataTable
        If table Is Nothing Then Return Nothing
        Dim isEFile As Object = If(filingMethod = 0, 1, If(filingMethod = 1, CObj(0), DBNull.Value))
        Dim rows = DbUtils.ExecuteSqLiteDataset(ConnectionString, sql(table),
            {New SQLiteParameter("@FilerId", filerId), New SQLiteParameter("@IsEFile", isEFile)}).Tables(0)
        For Each column As DataColumn In rows.Columns
            column.ReadOnly = False
        Next
        For Each row As DataRow In rows.Rows
            row("RecipientTIN") = DataEncryption.Decrypt(row("RecipientTIN").ToString())
        Next
        rows.AcceptChanges()
        Return rows
    End Function

    Private Shared Sub Bind(ByVal grid As DataGridView, ByVal rows As DataTable, ByVal searchText As String, ByVal sortColumn As String)
        grid.AutoGenerateColumns = False
        If rows Is Nothing Then
            grid.DataSource = Nothing
            Return
        End If
        Dim view = New DataView(rows) With {.Sort = sortColumn}
        If Not String.IsNullOrEmpty(searchText) Then
            Dim text = String.Concat(searchText.Select(Function(c) If("[]%*".Contains(c), "[" & c & "]", If(c = "'"c, "''", CStr(c)))))
            view.RowFilter = String.Join(" OR ", {"RecipientTIN", "RecipientFirstName", "RecipientLastName", "RecipientCompanyName"}.
                Select(Function(c) $"{c} LIKE '%{text}%'"))
        End If
        grid.DataSource = view
    End Sub
End Class
