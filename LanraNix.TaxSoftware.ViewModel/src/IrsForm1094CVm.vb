''' <summary>
''' 1094-C (transmittal of employer-provided health insurance offer and coverage information
''' returns): one employer's (ALE member's) transmittal of its 1095-Cs, saved as its one pending
''' ('P') row of IrsFormData1094C. Line 18 is the number of the employer's 1095-Cs; the person to
''' contact (line 7) is saved on the row, the telephone (line 8) on the employer. Part III gives by
''' month (and for all 12 months) the minimum essential coverage offer, the full-time and total
''' employee counts, the aggregated group and the section 4980H transition relief; Part IV
''' (lines 36-65) the other members of the aggregated group.
''' </summary>
Public Class IrsForm1094CVm
    Inherits BaseIrsFormVm

    Public Const FirstMemberLine As Integer = 36
    Public Const LastMemberLine As Integer = 65

    ''' <summary>The IRS instructions of the 1094-C and 1095-C, in StrFolder.</summary>
    Public ReadOnly Property F1094CInstruction As String = "i109495c.pdf"

    Public Property ContactFirstName As String
    Public Property ContactMiddleInitial As String
    Public Property ContactLastName As String
    Public Property ContactSuffix As String
    Public Property ContactPhone As String
    Public Property ProviderName As String
    Public Property ProviderEin As String
    Public Property ProviderStreet As String
    Public Property ProviderCity As String
    Public Property ProviderState As String
    Public Property ProviderPostal As String
    Public Property ProviderContactFirstName As String
    Public Property ProviderContactMiddleInitial As String
    Public Property ProviderContactLastName As String
    Public Property ProviderContactSuffix As String
    Public Property ProviderPhone As String
    ''' <summary>Line 18: the employer's 1095-Cs, as last read.</summary>
    Public Property TotalFormCount As Integer
    Public Property IsAuthoritative As Boolean
    Public Property TotalFormForAle As String
    Public Property IsMemberAleGroup As Boolean
    Public Property IsQualifyingOffer As Boolean
    Public Property IsSection4980h As Boolean
    Public Property Is98Percent As Boolean
    ''' <summary>Part III columns (a)-(e), by month (CoveredIndividualVm.Months).</summary>
    Public ReadOnly Property EssentialOffer As New Dictionary(Of String, Boolean)
    Public ReadOnly Property FullTimeCount As New Dictionary(Of String, String)
    Public ReadOnly Property TotalCount As New Dictionary(Of String, String)
    Public ReadOnly Property AggregatedGroup As New Dictionary(Of String, Boolean)
    Public ReadOnly Property Section4980hRelief As New Dictionary(Of String, Boolean)
    ''' <summary>Part IV by line number.</summary>
    Public ReadOnly Property MemberName As New Dictionary(Of Integer, String)
    Public ReadOnly Property MemberEin As New Dictionary(Of Integer, String)

    ''' <summary>One row: FormCount (the employer's 1095-Cs) and the columns of its saved 1094-C (NULL when none).</summary>
    Private Const TaxDataSql As String = "SELECT (SELECT COUNT(*) FROM IrsFormData1095C c INNER JOIN Recipient r ON r.Id = c.RecipientId
        WHERE r.FilerId = @FilerId) AS FormCount, t.* FROM (SELECT @FilerId AS FilerKey) f
        LEFT JOIN IrsFormData1094C t ON t.FilerId = f.FilerKey AND t.FILING = 'P'"

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1094C"

    Private Shared Function Text(ByVal value As String) As Object
        Return If(String.IsNullOrWhiteSpace(value), Nothing, value.Trim())
    End Function

    Private Shared Function Count(ByVal value As String) As Object
        Dim n As Integer
        Return If(Integer.TryParse(If(value, "").Replace(",", "").Trim(), n), CObj(n), Nothing)
    End Function

    Private Shared Function Flag(ByVal values As Dictionary(Of String, Boolean), ByVal month As String) As Boolean
        Return values.ContainsKey(month) AndAlso values(month)
    End Function

    Private Shared Function Value(Of T)(ByVal values As Dictionary(Of T, String), ByVal key As T) As String
        Return If(values.ContainsKey(key), values(key), Nothing)
    End Function

    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Dim columns As New Dictionary(Of String, Object) From {
            {"FilerId", CurrFilerId}, {"FilerContactFirstName", Text(ContactFirstName)}, {"FilerContactMI", Text(ContactMiddleInitial)},
            {"FilerContactLastName", Text(ContactLastName)}, {"FilerContactSuffix", Text(ContactSuffix)},
            {"ProviderName", Text(ProviderName)}, {"ProviderEin", Text(ProviderEin)}, {"ProviderStreet", Text(ProviderStreet)},
            {"ProviderCity", Text(ProviderCity)}, {"ProviderState", Text(ProviderState)}, {"ProviderPostal", Text(ProviderPostal)},
            {"ProviderContactFirstName", Text(ProviderContactFirstName)}, {"ProviderContactMI", Text(ProviderContactMiddleInitial)},
            {"ProviderContactLastName", Text(ProviderContactLastName)}, {"ProviderContactSuffix", Text(ProviderContactSuffix)},
            {"ProviderPhone", Text(ProviderPhone)}, {"TotalFormCount", TotalFormCount}, {"IsAuthoritative", IsAuthoritative},
            {"TotalFormForALE", Count(TotalFormForAle)}, {"IsMemberALEgroup", IsMemberAleGroup}, {"IsQualifyingOffer", IsQualifyingOffer},
            {"IsSection4980h", IsSection4980h}, {"Is98percent", Is98Percent}, {"IsCorrected", IsCorrected}, {"FILING", "P"}}
        For Each m In CoveredIndividualVm.Months
            columns.Add($"P3{m}EssentialOffer", Flag(EssentialOffer, m))
            columns.Add($"P3{m}Section4980hCount", Count(Value(FullTimeCount, m)))
            columns.Add($"P3{m}ALEmemberCount", Count(Value(TotalCount, m)))
            columns.Add($"P3{m}AggregatedGroup", Flag(AggregatedGroup, m))
            columns.Add($"P3{m}Section4980hRelief", Flag(Section4980hRelief, m))
        Next
        For line = FirstMemberLine To LastMemberLine
            columns.Add($"P4L{line}Name", Text(Value(MemberName, line)))
            columns.Add($"P4L{line}EIN", Text(Value(MemberEin, line)))
        Next
        Return columns
    End Function

    ''' <summary>
    ''' Reads the employer (DtFiler) and its 1094-C (DtTax: FormCount and the saved columns).
    ''' TotalFormCount becomes the number of its 1095-Cs, which is returned: 0 is no 1094-C.
    ''' </summary>
    Public Overloads Function RetrieveTaxData(ByVal filerId As Integer) As Integer
        CurrFilerId = filerId
        RetrievePayerData(filerId)
        DtTax = DbUtils.ExecuteSqLiteDataset(ConnectionString, TaxDataSql, {New SQLiteParameter("@FilerId", filerId)}).Tables(0)
        TotalFormCount = CInt(DtTax.Rows(0)("FormCount"))
        Return TotalFormCount
    End Function

    ''' <summary>Saves the telephone on the employer and the employer's pending 1094-C.</summary>
    Public Overrides Function UpdateTaxData() As Dictionary(Of String, String)
        Dim columns = TaxColumns()
        Dim p = columns.Select(Function(c) New SQLiteParameter("@" & c.Key, If(c.Value, DBNull.Value))).ToList()
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "UPDATE BusinessEntity SET Phone = @Phone WHERE Id = (SELECT FilerEntityId FROM Filer WHERE Id = @FilerId)",
            {New SQLiteParameter("@Phone", If(ContactPhone, "")), New SQLiteParameter("@FilerId", CurrFilerId)})
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "DELETE FROM IrsFormData1094C WHERE FilerId = @FilerId AND FILING = 'P';
            INSERT INTO IrsFormData1094C (" & String.Join(", ", columns.Keys) & ") VALUES (" & String.Join(", ", columns.Keys.Select(Function(c) "@" & c)) & ")", p.ToArray())
        Return New Dictionary(Of String, String)
    End Function
End Class
