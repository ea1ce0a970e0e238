Imports System.Data.SQLite

''' <summary>
''' Runs the program's SQL on its SQLite database. Callers pass parameter arrays sized one
''' past their last parameter, so Nothing entries are skipped.
''' </summary>
Public Module DbUtils

    ''' <summary>
    ''' Fill opens and closes the connection itself, so no Open call is needed. Each result set the
    ''' SQL returns becomes one table in the DataSet.
    ''' </summary>
    Public Function ExecuteSqLiteDataset(ByVal connectionString As String, ByVal sql As String, Optional ByVal parameters As SQLiteParameter() = Nothing) As DataSet
        Dim ds As New DataSet
        Using conn As New SQLiteConnection(connectionString)
            Using cmd As New SQLiteCommand(sql, conn)
                AddParameters(cmd, parameters)
                Using da As New SQLiteDataAdapter(cmd)
                    da.Fill(ds)
                End Using
            End Using
        End Using
        Return ds
    End Function

    ''' <summary>
    ''' Each call opens its own connection and returns the affected row count. The Using closes the
    ''' connection even when the command throws.
    ''' </summary>
    Public Function ExecuteSqLiteNonQuery(ByVal connectionString As String, ByVal sql As String, Optional ByVal parameters As SQLiteParameter() = Nothing) As Integer
        Using conn As New SQLiteConnection(connectionString)
            conn.Open()
            Using cmd As New SQLiteCommand(sql, conn)
                AddParameters(cmd, parameters)
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Returns the first column of the first row: Nothing when there are no rows, DBNull when that
    ''' value is SQL null. Callers must test both before converting.
    ''' </summary>
    Public Function ExecuteSqLiteScalar(ByVal connectionString As String, ByVal sql As String, Optional ByVal parameters As SQLiteParameter() = Nothing) As Object
        Using conn As New SQLiteConnection(connectionString)
            conn.Open()
            Using cmd As New SQLiteCommand(sql, conn)
                AddParameters(cmd, parameters)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' A Nothing array adds nothing, so the optional argument can be left off for SQL without
    ''' parameters.
    ''' </summary>
    Private Sub AddParameters(ByVal cmd As SQLiteCommand, ByVal parameters As SQLiteParameter())
        If parameters Is Nothing Then Return
        For Each p In parameters
            If p IsNot Nothing Then cmd.Parameters.Add(p)
        Next
    End Sub
End Module
