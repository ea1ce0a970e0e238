''' <summary>
''' 1095-C (employer-provided health insurance offer and coverage): one employee's form for the
''' employer, saved to IrsFormData1095C. Part II gives by month (and for all 12 months) the offer
''' of coverage (line 14, codes 1A-1K), the employee's share of the lowest-cost monthly premium
''' (line 15) and the section 4980H safe harbor (line 16, codes 2A-2H), with the plan start month.
''' Part III (lines 17-34) lists the covered individuals when the employer offers self-insured
''' coverage (IsCoverage).
''' </summary>
Public Class IrsForm1095CVm
    Inherits BaseIrsFormVm

    Public Shared ReadOnly Property CoverageCodes As String() = {"1A", "1B", "1C", "1D", "1E", "1F", "1G", "1H", "1J", "1K"}
    Public Shared ReadOnly Property Section4980hCodes As String() = {"2A", "2B", "2C", "2D", "2E", "2F", "2G", "2H"}
    Public Const FirstLine As Integer = 17
    Public Const LastLine As Integer = 34

    ''' <summary>The IRS instructions of the 1094-C and 1095-C, in StrFolder.</summary>
    Public ReadOnly Property F1095CInstruction As String = "i109495c.pdf"

    Public Property IsCoverage As Boolean
    Public Property StartMonth As String
    ''' <summary>Line 14 by month (CoveredIndividualVm.Months).</summary>
    Public ReadOnly Property Coverage As New Dictionary(Of String, String)
    ''' <summary>Line 15 by month.</summary>
    Public ReadOnly Property Contribution As New Dictionary(Of String, String)
    ''' <summary>Line 16 by month.</summary>
    Public ReadOnly Property Section4980h As New Dictionary(Of String, String)
    ''' <summary>Lines 17-34 by line number.</summary>
    Public ReadOnly Property Covered As New Dictionary(Of Integer, CoveredIndividualVm)

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1095C"

    Private Shared Function Code(ByVal values As Dictionary(Of String, String), ByVal month As String) As Object
        Dim value As String = Nothing
        If Not values.TryGetValue(month, value) OrElse String.IsNullOrWhiteSpace(value) Then Return Nothing
        Return value.Trim().ToUpperInvariant()
    End Function

    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Dim columns As New Dictionary(Of String, Object) From {
            {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected}, {"IsCOVERAGE", IsCoverage},
            {"StartMonth", If(String.IsNullOrWhiteSpace(StartMonth), Nothing, StartMonth.Trim())}}
        For Each m In CoveredIndividualVm.Months
            columns.Add("Coverage" & m, Code(Coverage, m))
            columns.Add("Contribution" & m, Amount(If(Contribution.ContainsKey(m), Contribution(m), "")))
            columns.Add("Section4980h" & m, Code(Section4980h, m))
        Next
        For line = FirstLine To LastLine
            Dim c As CoveredIndividualVm = Nothing
            If Not Covered.TryGetValue(line, c) Then c = New CoveredIndividualVm()
            c.AddColumns(line, columns)
        Next
        Return columns
    End Function
End Class
