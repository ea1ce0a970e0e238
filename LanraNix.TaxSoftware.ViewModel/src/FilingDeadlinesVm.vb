''' <summary>
''' The FilingDeadlines rows of the running edition (column SoftwareVersion: ACA, LSL or TFP, the
''' acronyms the registration uses for the titles), for the Important Filing Deadlines window.
''' </summary>
Public Class FilingDeadlinesVm

    Public Shared Function EditionAcronym() As String
        If BaseVm.SoftwareTitle.Contains("ACA") Then Return "ACA"
        If BaseVm.SoftwareTitle.Contains("TFP") Then Return "TFP"
        Return "LSL"
    End Function

    Public Function GetDeadlines() As DataTable
        Dim p = New SQLiteParameter() {New SQLiteParameter("@SoftwareVersion", EditionAcronym())}
        Return DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString,
            "SELECT FormType AS [Form], RecipientCopy AS [Recipient Copy], PaperFiling AS [Paper Filing], ElectronicFiling AS [Electronic Filing] " &
            "FROM FilingDeadlines WHERE SoftwareVersion = @SoftwareVersion ORDER BY Id", p).Tables(0)
    End Function
End Class
