''' <summary>What the print screen asks of the main window's state.</summary>
Partial Public Class MdiHostVm
    ''' <summary>The user guide's topic the print screen's Help button opens.</summary>
    Public ReadOnly Property PrintHelpTopic As String = "PrintTaxForms.htm"

    ''' <summary>True while the preparer keeps the e-file reminder on (Preparer.IsEfilePopUp).</summary>
    Public Function CheckEfilePopUp() As Boolean
        Dim value = DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, "SELECT IsEfilePopUp FROM Preparer ORDER BY Id LIMIT 1;")
        Return value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
    End Function
End Class
