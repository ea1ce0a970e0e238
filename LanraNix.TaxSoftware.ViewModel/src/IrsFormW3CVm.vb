''' <summary>
''' W-3C (transmittal of corrected wage and tax statements): one employer's totals of its W-2Cs of a
''' filing method (DataList's: 0 e-filed forms, 1 paper ones, 2 all), each box previously reported
''' and correct, with the number of W-2Cs (box c) and the year corrected. The person to contact, the
''' telephone, fax and e-mail are the employer's own: saving writes them to its business entity.
''' </summary>
Public Class IrsFormW3CVm
    Inherits BaseIrsFormVm

    ''' <summary>The W-2C boxes the W-3C totals: each has a Reported and a Correct column.</summary>
    Public Shared ReadOnly Property Boxes As String() = {"AmtWages", "AmtFedIncomeTWH", "AmtSSWages", "AmtSSTWH", "AmtMedicareWagesTips",
        "AmtMedicareTWH", "AmtSSTips", "AmtAllocatedTips", "AmtDependentCareBenefits", "AmtNonqualifiedPlans", "AmtDeferred",
        "AmtStateWages", "AmtStateTax", "AmtLocalWages", "AmtLocalTax"}

    Public Property ContactPerson As String
    Public Property PhoneNum As String
    Public Property FaxNum As String
    Public Property Email As String
    Public Property FilingMethod As Integer = 2
    ''' <summary>Box c: the number of W-2Cs of the totals last read.</summary>
    Public Property W2cNum As Integer

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormDataW2c"

    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object)
    End Function

    ''' <summary>
    ''' A box's sum over the W-2Cs that correct it (a box whose correct value is blank adds to neither
    ''' total); the state and local boxes add both state slots, 12a the deferred codes of box 12.
    ''' </summary>
    Private Shared Function Sum(ByVal box As String, ByVal kind As String) As String
        Select Case box
            Case "AmtStateWages", "AmtStateTax", "AmtLocalWages", "AmtLocalTax"
                Return $"ROUND(SUM({Corrected(box & "1", kind)} + {Corrected(box & "2", kind)}), 2)"
            Case "AmtDeferred"
                Return "ROUND(SUM(" & String.Join(" + ", {"A", "B", "C", "D"}.Select(Function(s) $"CASE WHEN UPPER(TRIM(Code{s}{kind})) IN ('D','E','F','G','H','S','Y','AA','BB','EE') THEN {Corrected("Amt" & s, kind)} ELSE 0 END")) & "), 2)"
        End Select
        Return $"ROUND(SUM({Corrected(box, kind)}), 2)"
    End Function

    ''' <summary>A column's value on one W-2C; 0 when the W-2C leaves its correct value blank.</summary>
    Private Shared Function Corrected(ByVal column As String, ByVal kind As String) As String
        Return $"CASE WHEN {column}Correct IS NULL THEN 0 ELSE IFNULL({column}{kind}, 0) END"
    End Function

    ''' <summary>One row: W2cNum, YearCorrected and Sum{box}Reported / Sum{box}Correct of every box.</summary>
    Private Shared Function TotalsSql() As String
        Return "SELECT COUNT(w2c.Id) AS W2cNum, MAX(w2c.YearCorrected) AS YearCorrected, " &
            String.Join(", ", Boxes.SelectMany(Function(b) {Sum(b, "Reported") & " AS Sum" & b & "Reported", Sum(b, "Correct") & " AS Sum" & b & "Correct"})) &
            " FROM Recipient r INNER JOIN IrsFormDataW2c w2c ON w2c.RecipientId = r.Id
            WHERE r.FilerId = @FilerId AND (@IsEFile IS NULL OR w2c.IsEFile = @IsEFile)"
    End Function

    ''' <summary>
    ''' Reads the employer (DtFiler) and the totals of its W-2Cs of the filing method (DtTax, one
    ''' row). Returns the number of W-2Cs: 0 is no W-3C.
    ''' </summary>
    Public Function RetrieveTotals(ByVal filerId As Integer, ByVal filingMethod As Integer) As Integer
        CurrFilerId = filerId
        Me.FilingMethod = filingMethod
        RetrievePayerData(filerId)
        Dim isEFile As Object = If(filingMethod = 0, 1, If(filingMethod = 1, CObj(0), DBNull.Value))
        DtTax = DbUtils.ExecuteSqLiteDataset(ConnectionString, TotalsSql(),
            {New SQLiteParameter("@FilerId", filerId), New SQLiteParameter("@IsEFile", isEFile)}).Tables(0)
        If DtFiler.Rows.Count > 0 Then
            ContactPerson = DtFiler.Rows(0)("CompContactName").ToString()
            PhoneNum = DtFiler.Rows(0)("Phone").ToString()
            FaxNum = DtFiler.Rows(0)("Fax").ToString()
            Email = DtFiler.Rows(0)("CompContactEmail").ToString()
        End If
        W2cNum = CInt(DtTax.Rows(0)("W2cNum"))
        Return W2cNum
    End Function

    ''' <summary>Saves the contact boxes on the employer.</summary>
    Public Overrides Function UpdateTaxData() As Dictionary(Of String, String)
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "UPDATE BusinessEntity SET CompContactName = @Name, Phone = @Phone, Fax = @Fax,
            CompContactEmail = @Email WHERE Id = (SELECT FilerEntityId FROM Filer WHERE Id = @FilerId)",
            {New SQLiteParameter("@Name", If(ContactPerson, "")), New SQLiteParameter("@Phone", If(PhoneNum, "")),
             New SQLiteParameter("@Fax", If(FaxNum, "")), New SQLiteParameter("@Email", If(Email, "")), New SQLiteParameter("@FilerId", CurrFilerId)})
        Return New Dictionary(Of String, String)
    End Function
End Class
