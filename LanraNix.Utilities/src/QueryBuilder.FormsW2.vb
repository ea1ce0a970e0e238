''' <summary>
''' The SQL of the W-3 (an employer's totals of its W-2s for a filing method) and of the W-2C (the
''' saved W-2 it corrects). Values are parameters: @FilerId; @IsEFile 1 keeps e-filed W-2s, 0 paper
''' ones, NULL both; @StateCode "" keeps every state; @W3IsEfile the W-3 row's filing method.
''' </summary>
Partial Public Class QueryBuilder

    ''' <summary>The employer's W-2s of the filing method (and of the state, when given).</summary>
    Private Const W2OfFilerAndMethod As String = " FROM Recipient r INNER JOIN IrsFormDataW2 w2 ON w2.RecipientId = r.Id
                WHERE r.FilerId = @FilerId AND (@IsEFile IS NULL OR w2.IsEFile = @IsEFile) "

    ''' <summary>Box 12 codes D, E, F, G, H, S, Y, AA, BB and EE make the W-3's box 12a (deferred compensation).</summary>
    Private Shared Function DeferredAmount(ByVal slot As String) As String
        Return "CASE WHEN w2.Code" & slot & " IN ('D','E','F','G','H','S','Y','AA','BB','EE') THEN IFNULL(w2.Amt" & slot & ", 0) ELSE 0 END"
    End Function

    ''' <summary>
    ''' One row: the W-2 totals of the employer (W2Num, Sum*) and its saved W-3 boxes (ControlNo,
    ''' IsSickPay, Establishment, ThirdPartySickPay, AmtThirdPartyIncomeTax, OtherEIN, OfficeOnly).
    ''' </summary>
    Public Shared Function GetW3TaxData() As String
        Return "SELECT @FilerId AS FilerId, w3.ControlNo, IFNULL(w3.IsSickPay, 0) AS IsSickPay, t.W2Num, w3.Establishment,
                t.SumWages, t.SumFedIncomeTWH, t.SumSSWages, t.SumSSTWH, t.SumMedicareWagesTips, t.SumMedicareTWH,
                t.SumSSTips, t.SumAllocatedTips, t.SumDependentCareBenefits, t.SumNonqualifiedPlans, t.SumDeferred,
                w3.ThirdPartySickPay, w3.AmtThirdPartyIncomeTax, w3.OtherEIN, w3.OfficeOnly
                FROM (SELECT COUNT(w2.Id) AS W2Num, ROUND(SUM(w2.AmtWages), 2) AS SumWages,
                ROUND(SUM(w2.AmtFedIncomeTWH), 2) AS SumFedIncomeTWH, ROUND(SUM(w2.AmtSSWages), 2) AS SumSSWages,
                ROUND(SUM(w2.AmtSSTWH), 2) AS SumSSTWH, ROUND(SUM(w2.AmtMedicareWagesTips), 2) AS SumMedicareWagesTips,
                ROUND(SUM(w2.AmtMedicareTWH), 2) AS SumMedicareTWH, ROUND(SUM(w2.AmtSSTips), 2) AS SumSSTips,
                ROUND(SUM(w2.AmtAllocatedTips), 2) AS SumAllocatedTips, ROUND(SUM(w2.AmtDependentCareBenefits), 2) AS SumDependentCareBenefits,
                ROUND(SUM(w2.AmtNonqualifiedPlans), 2) AS SumNonqualifiedPlans,
                ROUND(SUM(" & DeferredAmount("A") & " + " & DeferredAmount("B") & " + " & DeferredAmount("C") & " + " & DeferredAmount("D") & "), 2) AS SumDeferred" &
                W2OfFilerAndMethod & " AND (@StateCode = '' OR w2.StateCode1 = @StateCode OR w2.StateCode2 = @StateCode)) t
                LEFT JOIN IrsFormDataW3 w3 ON w3.FilerId = @FilerId AND IFNULL(w3.IsEfile, 0) = @W3IsEfile"
    End Function

    ''' <summary>The states of the employer's W-2s (both state slots), with their totals: StateCode, StateId, StateWages, StateTax, LocalWages, LocalTax.</summary>
    Public Shared Function GetW3TaxStates() As String
        Return "WITH s AS (SELECT w2.StateCode1 AS StateCode, w2.StateId1 AS StateId, w2.AmtStateWages1 AS StateWages,
                w2.AmtStateIncome1 AS StateTax, w2.AmtLocalWages1 AS LocalWages, w2.AmtLocalIncome1 AS LocalTax" & W2OfFilerAndMethod & "
                UNION ALL SELECT w2.StateCode2, w2.StateId2, w2.AmtStateWages2, w2.AmtStateIncome2, w2.AmtLocalWages2, w2.AmtLocalIncome2" & W2OfFilerAndMethod & ")
                SELECT UPPER(TRIM(StateCode)) AS StateCode, TRIM(IFNULL(StateId, '')) AS StateId, ROUND(SUM(StateWages), 2) AS StateWages,
                ROUND(SUM(StateTax), 2) AS StateTax, ROUND(SUM(LocalWages), 2) AS LocalWages, ROUND(SUM(LocalTax), 2) AS LocalTax
                FROM s WHERE TRIM(IFNULL(StateCode, '')) <> '' GROUP BY UPPER(TRIM(StateCode)), TRIM(IFNULL(StateId, '')) ORDER BY 1, 2"
    End Function

    ''' <summary>The employer's W-3 of a filing method is one row: the saved one is replaced.</summary>
    Public Shared Function DeleteW3() As String
        Return "DELETE FROM IrsFormDataW3 WHERE FilerId = @FilerId AND IFNULL(IsEfile, 0) = @W3IsEfile"
    End Function

    ''' <summary>
    ''' The W-3's employer boxes that belong to the employer (contact, telephone, fax, e-mail, kinds
    ''' of payer and employer) go back to its business entity; a blank kind keeps the one it has.
    ''' </summary>
    Public Shared Function UpdateW3Employer() As String
        Return "UPDATE BusinessEntity SET CompContactName = @ContactPerson, Phone = @Phone, Fax = @Fax, CompContactEmail = @Email,
                CompKindOfPayer = COALESCE(NULLIF(@KindOfPayer, ''), CompKindOfPayer),
                CompKindOfEmployer = COALESCE(NULLIF(@KindOfEmployer, ''), CompKindOfEmployer)
                WHERE Id = (SELECT FilerEntityId FROM Filer WHERE Id = @FilerId)"
    End Function

    ''' <summary>The recipient's saved W-2 of a tax year (the first by transaction), which a W-2C corrects.</summary>
    Public Shared Function GetW2OfRecipientAndYear() As String
        Return "SELECT * FROM IrsFormDataW2 WHERE RecipientId = @RecipientId AND TaxYear = @TaxYear ORDER BY ClientId LIMIT 1"
    End Function
End Class
