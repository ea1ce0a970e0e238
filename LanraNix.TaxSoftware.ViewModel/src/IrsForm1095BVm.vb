''' <summary>
''' 1095-B (health coverage): one responsible individual's form from the provider (the payer),
''' saved to IrsFormData1095B. Part I is the recipient with the date of birth (line 3), the
''' origin of the coverage (line 8, a letter A-G) and the SHOP identifier (line 9, IRSBox9);
''' Part II the employer of employer-sponsored coverage; Part IV (lines 23-40) the covered
''' individuals with their months of coverage.
''' </summary>
Public Class IrsForm1095BVm
    Inherits BaseIrsFormVm

    Public Shared ReadOnly Property OriginCodes As String() = {"A", "B", "C", "D", "E", "F", "G"}
    Public Const FirstLine As Integer = 23
    Public Const LastLine As Integer = 40

    ''' <summary>The IRS instructions of the 1094-B and 1095-B, in StrFolder.</summary>
    Public ReadOnly Property F1095BInstruction As String = "i109495b.pdf"

    Public Property RecipientDob As String
    Public Property OriginCoverage As String
    Public Property IrsBox9 As String
    Public Property EmployerName As String
    Public Property EmployerEin As String
    Public Property EmployerStreet As String
    Public Property EmployerCity As String
    Public Property EmployerState As String
    Public Property EmployerPostal As String
    ''' <summary>Lines 23-40 by line number.</summary>
    Public ReadOnly Property Covered As New Dictionary(Of Integer, CoveredIndividualVm)

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1095B"

    Private Shared Function Text(ByVal value As String) As Object
        Return If(String.IsNullOrWhiteSpace(value), Nothing, value.Trim())
    End Function

    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Dim columns As New Dictionary(Of String, Object) From {
            {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected}, {"RecipientDob", CoveredIndividualVm.DateValue(RecipientDob)},
            {"OriginCoverage", If(Text(OriginCoverage) Is Nothing, Nothing, OriginCoverage.Trim().ToUpperInvariant())},
            {"IRSBox9", Text(IrsBox9)}, {"EmployerName", Text(EmployerName)}, {"EmployerEin", Text(EmployerEin)},
            {"EmployerStreet", Text(EmployerStreet)}, {"EmployerCity", Text(EmployerCity)}, {"EmployerState", Text(EmployerState)},
            {"EmployerPostal", Text(EmployerPostal)}}
        For line = FirstLine To LastLine
            Dim c As CoveredIndividualVm = Nothing
            If Not Covered.TryGetValue(line, c) Then c = New CoveredIndividualVm()
            c.AddColumns(line, columns)
        Next
        Return columns
    End Function
End Class
