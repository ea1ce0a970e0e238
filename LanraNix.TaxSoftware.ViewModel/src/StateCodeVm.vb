''' <summary>
''' The state id numbers each payer holds, one per state code (table StateCode). The form
''' controls fill a state id box from GetStateByStateCode; the StateId dialog keeps the list.
''' </summary>
Public Class StateCodeVm

    ''' <summary>The payer's row for stateCode (column "StateID"); no row when it has none. The code matches in any case.</summary>
    Public Function GetStateByStateCode(ByVal stateCode As String, ByVal filerId As Integer) As DataTable
        Dim p = New SQLiteParameter() {New SQLiteParameter("@StateCode", Trim(stateCode)), New SQLiteParameter("@FilerId", filerId)}
        Return DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, QueryBuilder.GetStateByStateCode(), p).Tables(0)
    End Function

    ''' <summary>The payer's state ids: columns Id, StateCode, StateID.</summary>
    Public Function GetStateIds(ByVal filerId As Integer) As DataTable
        Dim p = New SQLiteParameter() {New SQLiteParameter("@FilerId", filerId)}
        Return DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, QueryBuilder.GetStateIdsByFiler(), p).Tables(0)
    End Function

    ''' <summary>
    ''' Sets the payer's state id for a state code (UsaStateEnum member); a code it already holds
    ''' gets the new id. Returns the messages of what is wrong: empty when saved.
    ''' </summary>
    Public Function SaveStateId(ByVal filerId As Integer, ByVal stateCode As String, ByVal stateId As String) As Dictionary(Of String, String)
        Dim errors As New Dictionary(Of String, String)
        stateCode = UCase(Trim(stateCode))
        If Not [Enum].GetNames(GetType(UsaStateEnum)).Contains(stateCode) OrElse stateCode = UCase(UsaStateEnum.NotSet.ToString()) Then
            errors.Add("StateCode", "Please choose a state.")
        End If
        If String.IsNullOrWhiteSpace(stateId) Then errors.Add("StateId", "Please enter the state ID number.")
        If errors.Count > 0 Then Return errors
        Dim p = New SQLiteParameter() {New SQLiteParameter("@StateCode", stateCode), New SQLiteParameter("@StateId", Trim(stateId)),
                                        New SQLiteParameter("@FilerId", filerId)}
        Dim sql = If(GetStateByStateCode(stateCode, filerId).Rows.Count > 0, QueryBuilder.UpdateStateId(), QueryBuilder.InsertStateId())
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, sql, p)
        Return errors
    End Function

    Public Sub DeleteStateId(ByVal id As Integer)
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.DeleteStateId(), {New SQLiteParameter("@Id", id)})
    End Sub
End Class
