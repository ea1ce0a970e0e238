' Builds, without running it, the text of one aggregate SQL query that summarises a filer's forms
' in a single form table: a count of forms, a count of printed forms, total withheld tax, total
' reported amount and a flag for nonemployee compensation. The common head is written first, then
' the Select Case appends the three form-specific columns chosen by taxForm, then the FROM clause
' uses that same taxForm as the quoted table name. Optional filters on correction and e-file
' status come last. The ByRef arguments are only read, so callers' variables are left unchanged.
Partial Public Class QueryBuilder
    Public Shared Function Get1096Data(ByRef filerId As Int32, ByRef taxForm As String, ByRef isCorrected As Int32, ByRef isEfiled As Int32) As String
        ' COUNT(1) counts joined form rows, not filers or recipients. TotalPrinted adds 1 only
        ' where IsPrinted is exactly 1, so 0 or NULL count as unprinted. The trailing comma and
        ' space let the Select Case text follow directly.
        Dim sqlString = "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                SUM(CASE when frm.IsPrinted = 1 then 1 else 0 end) TotalPrinted, "

        ' Every listed case appends the same three aliases in the same order, FederalTaxWithheld,
        ' TotalReportedAmount and WithNEC, so each form gives the reader one fixed set of result
        ' columns.
        Select Case taxForm
            Case "IrsFormData1098"
                ' IfNull(0, 0) is the constant 0, so this form's withheld tax sums to zero. Each
                ' amount column is wrapped in IfNull before summing, so a NULL on one form adds
                ' nothing instead of nulling the total. Example: interest 1000 and 500 on two
                ' forms plus points 200 gives 1700.
                sqlString += $"SUM(IfNull(0, 0)) As FederalTaxWithheld,
                            SUM(IfNull(frm.AmtMortgageInterest, 0)) +
                            SUM(IfNull(frm.AmtPointPaid, 0)) As TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1098E"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtLoanInterest, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' For this form and 1099A both amounts are constant zeros, so only the two counts
            ' carry information.
            Case "IrsFormData1098T"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099A"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099B"
                ' Withholding comes from AmtFederalTax, and the reported total adds proceeds and
                ' bartering. Example: proceeds 4000 and 2500 with bartering 300 gives 6800.
                sqlString += $"SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtProceeds, 0)) + 
                            SUM(IfNull(frm.AmtBartering, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "

            Case "IrsFormData1099C"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtDebt, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Cap"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtAggregate, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Div"
                ' The reported total adds six separately summed dividend and distribution columns,
                ' so a NULL in any one of them on a form still leaves the others counted.
                sqlString += $"SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtTotalDividends, 0)) +
                            SUM(IfNull(frm.AmtTotalCapital, 0)) +
                            SUM(IfNull(frm.AmtNonDividend, 0)) +
                            SUM(IfNull(frm.AmtCashLiquidation, 0)) +
                            SUM(IfNull(frm.AmtNonCashLiquidation, 0)) +
                            SUM(IfNull(frm.AmtExemptInterest, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Only withholding is summed here. The reported total is a constant zero.
            Case "IrsFormData1099G"
                sqlString += $"SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Int"
                ' This form reads withholding from FederalIncome rather than AmtFederalTax. Its
                ' total combines the interest, savings, tax-exempt, discount and premium columns.
                sqlString += $"SUM(IfNull(frm.FederalIncome, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.InterestIncome, 0)) +
                            SUM(IfNull(frm.USSavingsAndTreas, 0)) +
                            SUM(IfNull(frm.TaxExempt, 0)) +
                            SUM(IfNull(frm.MarketDiscount, 0)) +
                            SUM(IfNull(frm.BondPremium, 0)) +
                            SUM(IfNull(frm.BondPremiumOnTaxExempt, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Ltc"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossBenefits, 0)) +
                            SUM(IfNull(frm.AmtDeathBenefits, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' AmtNONEeCompensatiON is counted in TotalReportedAmount and also drives WithNEC.
            ' WithNEC is 1 whenever the filer's summed compensation is not zero, including a
            ' negative sum. Example: forms with 0 and 300 give a sum of 300, so WithNEC is 1.
            Case "IrsFormData1099Misc"
                sqlString += $"SUM(IfNull(frm.AmtFederalIncomeTaxWithheld, 0)) As FederalTaxWithheld,
                            SUM(IfNull(frm.AmtRent, 0)) + 
                            SUM(IfNull(frm.AmtRoyalties, 0)) + 
                            SUM(IfNull(frm.AmtOtherIncome, 0)) + 
                            SUM(IfNull(frm.AmtFishingBoatProceeds, 0)) + 
                            SUM(IfNull(frm.AmtMedicalPayments, 0)) + 
                            SUM(IfNull(frm.AmtNONEeCompensatiON, 0)) + 
                            SUM(IfNull(frm.AmtSubstitutePayInLieuDivOrInt, 0)) + 
                            SUM(IfNull(frm.AmtCropInsuranceProceeds, 0)) + 
                            SUM(IfNull(frm.AmtExcessGoldParachutePmt, 0)) + 
                            SUM(IfNull(frm.AmtGrossProceedsPaidAttorney, 0)) AS TotalReportedAmount,
                            CASE IfNull(SUM(IfNull(frm.AmtNONEeCompensatiON, 0)), 0)
                                WHEN 0 THEN
                                0
                                ELSE
                                1
                                END AS WithNEC "
            Case "IrsFormData1099Oid"
                sqlString += $"SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtOriginalIssue, 0)) +
                            SUM(IfNull(frm.AmtPeriodicInterest, 0)) +
                            SUM(IfNull(frm.AmtMaketDiscount, 0)) +
                            SUM(IfNull(frm.AmtAcquisition, 0)) +
                            SUM(IfNull(frm.AmtUsTreasury, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Patr"
                sqlString += $"SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtPatronage, 0)) +
                            SUM(IfNull(frm.AmtNonPatronage, 0)) +
                            SUM(IfNull(frm.AmtPerUnit, 0)) +
                            SUM(IfNull(frm.AmtDomestic, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' This form, 1099R and 1099Sa all report AmtGrossDistribution as their total. Of the
            ' three, only 1099R also sums withholding.
            Case "IrsFormData1099Q"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099R"
                sqlString += $"SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099S"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossProceeds, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Sa"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData3921"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtExercisePrice, 0)) +
                            SUM(IfNull(frm.AmtFairMarket, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData3922"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtFMVGrant, 0)) +
                            SUM(IfNull(frm.AmtFMVExercise, 0)) +
                            SUM(IfNull(frm.AmtExercisePrice, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Twelve contribution, rollover, value and distribution columns are added together
            ' into one reported amount.
            Case "IrsFormData5498"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtIraContributions, 0)) +
                            SUM(IfNull(frm.AmtRollover, 0)) +
                            SUM(IfNull(frm.AmtRothIraConversion, 0)) +
                            SUM(IfNull(frm.AmtRecharacterized, 0)) +
                            SUM(IfNull(frm.AmtFairMarket, 0)) +
                            SUM(IfNull(frm.AmtSEP, 0)) +
                            SUM(IfNull(frm.AmtSIMPLE, 0)) +
                            SUM(IfNull(frm.AmtRothIRA, 0)) +
                            SUM(IfNull(frm.AmtRMD, 0)) +
                            SUM(IfNull(frm.AmtPostponed, 0)) +
                            SUM(IfNull(frm.AmtRepayments, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData5498Esa"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtESA, 0)) +
                            SUM(IfNull(frm.AmtRollover, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData5498Sa"
                sqlString += $"SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtTotalContributions, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormDataW2G"
                sqlString += $"SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtReportWinnings, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
        End Select

        ' A Nothing taxForm is turned into a string before Replace runs, so no null reference is
        ' raised here. Each double quote is doubled so the name stays inside the quoted identifier
        ' below.
        Dim tableName As String = If(taxForm, "").Replace("""", """""")
        ' The inner joins go from filer to recipient to form row, so only forms whose recipient
        ' belongs to this filer are counted. Recipients with no form rows add nothing. filerId is
        ' an Int32, so it is written as plain digits.
        sqlString += $"FROM Filer f 
                    INNER JOIN Recipient r ON f.Id = r.FilerId 
                    INNER JOIN ""{tableName}"" frm ON r.Id = frm.RecipientId
                    WHERE f.Id = {filerId}"

        ' The filter is added only when isCorrected is 1. Any other value, such as 0, adds no
        ' condition, so corrected and uncorrected forms are counted together.
        If isCorrected = 1 Then sqlString += " And frm.IsCorrected = " & isCorrected
        ' The value 2 means no e-file filter. Any other value is matched directly, so isEfiled 0
        ' appends " And frm.IsEFile = 0".
        If isEfiled <> 2 Then sqlString += " And frm.IsEFile = " & isEfiled

        Return sqlString
    End Function
End Class
