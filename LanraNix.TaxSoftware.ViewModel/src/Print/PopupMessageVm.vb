''' <summary>Whether the print screen shows its test-print advice (the preparer's IsTestPrint option).</summary>
Public Class PopupMessageVm
    Public Function CheckTestPrint() As Boolean
        Dim value = DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, "SELECT IsTestPrint FROM Preparer ORDER BY Id LIMIT 1;")
        Return value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
    End Function
End Class
