''' <summary>
''' Brings last year's payers and recipients into this year's database. Last year's database is
''' found in the folder the Setting row names (PriorVersion_DirectoryName) or, failing that, in
''' the folder last year's edition saved on exit (MdiHostVm.SaveDataPathLocation).
''' </summary>
Public Class RolloverDataVm
    Inherits BaseVm

    ''' <summary>Last year's database file, or "NoAction" when there is none or it was imported already.</summary>
    Public Function CheckLastYearDataImport() As String
        Dim setting = DbUtils.ExecuteSqLiteDataset(ConnectionString, "SELECT PriorVersion_DirectoryName, Status FROM Setting ORDER BY Id LIMIT 1;").Tables(0)
        If setting.Rows.Count > 0 AndAlso setting.Rows(0)("Status").ToString() = "Imported" Then Return "NoAction"
        Dim folder = If(setting.Rows.Count > 0, setting.Rows(0)("PriorVersion_DirectoryName").ToString(), "")
        Dim saved = MdiHostVm.DataPathLocationFile(SoftwareTaxYear - 1)
        If folder = "" AndAlso File.Exists(saved) Then folder = File.ReadAllText(saved).Trim()
        If folder = "" Then Return "NoAction"
        Dim priorDb = Path.Combine(folder, Path.GetFileName(DatabasePath))
        If Not File.Exists(priorDb) OrElse Path.GetFullPath(priorDb) = DatabasePath Then Return "NoAction"
        Return priorDb
    End Function

    ''' <summary>
    ''' Copies every payer of the database at priorDatabase, with its recipients, into this year's
    ''' database and marks the import done. Returns the number of payers copied (0: nothing to import).
    ''' </summary>
    Public Function ImportLastYearData(ByVal priorDatabase As String) As Integer
        If Not File.Exists(priorDatabase) Then Throw New FileNotFoundException("Last year's data file was not found.", priorDatabase)
        Dim priorConnection = New SQLiteConnectionStringBuilder With {.DataSource = priorDatabase, .ReadOnly = True, .FailIfMissing = True}
        Dim prior As New DataSet
        Using conn As New SQLiteConnection(priorConnection.ConnectionString)
            conn.Open()
            For Each table In {"Filer", "Recipient", "BusinessEntity"}
                Using da As New SQLiteDataAdapter("SELECT * FROM " & table, conn)
                    da.Fill(prior, table)
                End Using
            Next
        End Using
        Dim payers = prior.Tables("Filer").Rows.Count
        If payers = 0 Then Return 0

        Using conn As New SQLiteConnection(ConnectionString)
            conn.Open()
            Using tr = conn.BeginTransaction()
                For Each filer As DataRow In prior.Tables("Filer").Rows
                    Dim filerId = Insert(conn, "Filer", "FilerEntityId", CopyEntity(conn, prior, filer("FilerEntityId")))
                    For Each recipient In prior.Tables("Recipient").Select("FilerId = " & CLng(filer("Id")))
                        Insert(conn, "Recipient", "FilerId", filerId, "RecipientEntityId", CopyEntity(conn, prior, recipient("RecipientEntityId")))
                    Next
                Next
                Using cmd As New SQLiteCommand("UPDATE Setting SET Status = 'Imported';", conn)
                    cmd.ExecuteNonQuery()
                End Using
                tr.Commit()
            End Using
        End Using
        BRollover = True
        Return payers
    End Function

    ''' <summary>Copies one BusinessEntity row, the columns both databases have, and returns its new Id.</summary>
    Private Shared Function CopyEntity(ByVal conn As SQLiteConnection, ByVal prior As DataSet, ByVal entityId As Object) As Long
        Dim row = prior.Tables("BusinessEntity").Select("Id = " & CLng(entityId)).Single()
        Dim current = New DataTable
        Using da As New SQLiteDataAdapter("SELECT * FROM BusinessEntity LIMIT 0", conn)
            da.Fill(current)
        End Using
        Dim values As New List(Of Object)
        For Each col As DataColumn In current.Columns
            If col.ColumnName <> "Id" AndAlso row.Table.Columns.Contains(col.ColumnName) Then
                values.Add(col.ColumnName)
                values.Add(row(col.ColumnName))
            End If
        Next
        Return Insert(conn, "BusinessEntity", values.ToArray())
    End Function

    ''' <summary>Inserts one row from name/value pairs and returns its Id.</summary>
    Private Shared Function Insert(ByVal conn As SQLiteConnection, ByVal table As String, ParamArray nameValues() As Object) As Long
        Using cmd As New SQLiteCommand(conn)
            Dim names As New List(Of String)
            For i = 0 To nameValues.Length - 1 Step 2
                names.Add(CStr(nameValues(i)))
                cmd.Parameters.Add(New SQLiteParameter("@p" & i, nameValues(i + 1)))
            Next
            cmd.CommandText = "INSERT INTO " & table & " (" & String.Join(", ", names) & ") VALUES (" &
                String.Join(", ", Enumerable.Range(0, names.Count).Select(Function(n) "@p" & (n * 2))) & "); SELECT last_insert_rowid();"
            Return CLng(cmd.ExecuteScalar())
        End Using
    End Function
End Class
