''' <summary>
''' 1094-B (transmittal of health coverage information returns): one payer's transmittal of its
''' 1095-Bs of a filing method (DataList's: 0 e-filed forms, 1 paper ones, 2 all). Line 9 is the
''' number of those 1095-Bs; the person to contact and the telephone (lines 3-4) are the payer's
''' own and are saved on it. Saving keeps the payer's one pending ('P') row of IrsFormData1094B.
''' </summary>
Public Class IrsForm1094BVm
    Inherits BaseIrsFormVm

    ''' <summary>The IRS instructions of the 1094-B and 1095-B, in StrFolder.</summary>
    Public ReadOnly Property F1094BInstruction As String = "i109495b.pdf"

    Public Property ContactName As String
    Public Property ContactPhone As String
    Public Property TotalFormCount As Integer
    Public Property FilingMethod As Integer = 2

    ''' <summary>The payer's 1095-Bs of the filing method.</summary>
    Private Const FormCountSql As String = "SELECT COUNT(*) FROM IrsFormData1095B b INNER JOIN Recipient r ON r.Id = b.RecipientId
        WHERE r.FilerId = @FilerId AND (@IsEFile IS NULL OR b.IsEFile = @IsEFile)"

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1094B"

    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {{"TotalFormCount", TotalFormCount}, {"IsCorrected", IsCorrected}}
    End Function

    Private Shared Function FilingParameters(ByVal filerId As Integer, ByVal filingMethod As Integer) As SQLiteParameter()
        Dim isEFile As Object = If(filingMethod = 0, 1, If(filingMethod = 1, CObj(0), DBNull.Value))
        Return {New SQLiteParameter("@FilerId", filerId), New SQLiteParameter("@IsEFile", isEFile)}
    End Function

    ''' <summary>
    ''' Reads the payer (DtFiler) and the number of its 1095-Bs of the filing method, which
    ''' TotalFormCount then holds, with the saved corrected flag. Returns the number: 0 is no 1094-B.
    ''' </summary>
    Public Function RetrieveTotals(ByVal filerId As Integer, ByVal filingMethod As Integer) As Integer
        CurrFilerId = filerId
        Me.FilingMethod = filingMethod
        RetrievePayerData(filerId)
        TotalFormCount = CInt(DbUtils.ExecuteSqLiteScalar(ConnectionString, FormCountSql, FilingParameters(filerId, filingMethod)))
        Dim saved = DbUtils.ExecuteSqLiteScalar(ConnectionString, "SELECT IsCorrected FROM IrsFormData1094B WHERE FilerId = @FilerId AND FILING = 'P'",
            {New SQLiteParameter("@FilerId", filerId)})
        IsCorrected = saved IsNot Nothing AndAlso Not IsDBNull(saved) AndAlso CBool(saved)
        If DtFiler.Rows.Count > 0 Then
            ContactName = DtFiler.Rows(0)("CompContactName").ToString()
            ContactPhone = DtFiler.Rows(0)("Phone").ToString()
        End If
        Return TotalFormCount
    End Function

    ''' <summary>Saves the contact on the payer and the payer's pending 1094-B (the count last read).</summary>
    Public Overrides Function UpdateTaxData() As Dictionary(Of String, String)
        Dim p = {New SQLiteParameter("@FilerId", CurrFilerId), New SQLiteParameter("@Name", If(ContactName, "")),
                 New SQLiteParameter("@Phone", If(ContactPhone, "")), New SQLiteParameter("@Count", TotalFormCount),
                 New SQLiteParameter("@IsCorrected", IsCorrected)}
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "UPDATE BusinessEntity SET CompContactName = @Name, Phone = @Phone
            WHERE Id = (SELECT FilerEntityId FROM Filer WHERE Id = @FilerId)", p)
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "DELETE FROM IrsFormData1094B WHERE FilerId = @FilerId AND FILING = 'P';
            INSERT INTO IrsFormData1094B (FilerId, TotalFormCount, IsCorrected, FILING) VALUES (@FilerId, @Count, @IsCorrected, 'P')", p)
        Return New Dictionary(Of String, String)
    End Function

End Class
