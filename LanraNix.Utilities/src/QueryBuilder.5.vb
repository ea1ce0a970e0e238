' Builds SQLite statement text for the 1096 summary and the W3 table, returning strings for
' callers to run rather than running anything itself. Get1096DataForPrint totals one filer's forms
' from a chosen form-data table and attaches the filer's business-entity details for printing.
' Create1096 and Update1096 copy totals from a TEMP1096 table into IrsFormData1096, so that table
' must exist and hold one row per filer before either statement runs. DeleteTax1096 clears one
' filer's pending 1096 rows for a given flag column. CreateTableW3 rebuilds IrsFormDataW3 in one
' transaction while keeping its rows.
Imports System.Data.SQLite
Imports System.Data

Partial Public Class QueryBuilder
    ''' <summary>
    ''' Returns an outer SELECT over a derived table t1 holding the aggregated totals for one filer.
    ''' Here taxForm serves as the joined table name frm and as a literal echoed back as FormType.
    ''' It is spliced into the text as is, so it must exactly match both an existing table name and
    ''' one of the Case labels below.
    ''' </summary>
    Public Shared Function Get1096DataForPrint(ByRef filerId As Integer, ByRef taxForm As String, _
                                     ByRef isCorrected As Integer, ByRef isEfiled As Integer) As String

        ' The quoted taxForm makes each result row carry a FormType column equal to the table
        ' name. Because this outer list reads t1.TotalFormCount, FederalTaxWithheld,
        ' TotalReportedAmount, WithNEC and Id, every Case branch must produce exactly those
        ' aliases.
        Dim sqlString = String.Concat("SELECT t1.TotalFormCount, t1.FederalTaxWithheld, t1.TotalReportedAmount, t1.WithNEC,
            t1.Id, b.EntityName1, b.EntityName2, b.AddressStreetLine1 as AddressLine1, b.AddressStreetLine2 as AddressLine2,
            b.AddressCity, b.AddressStateOrProvince, b.AddressCountryCode, b.AddressPostalCode,
            b.TaxId, b.Phone, b.Fax, b.CompContactName, b.CompContactEmail, '",
                                      taxForm, "' AS FormType FROM (")

        ' Each branch supplies only the aggregate column list for its table. If taxForm matches no
        ' Case, nothing is appended, and the text jumps from "FROM (" straight to "FROM Filer"
        ' with no inner column list, so the database rejects it.
        Select Case taxForm
            Case "IrsFormData1098"
                ' IfNull(0, 0) is the constant 0, so forms without a withholding amount report 0.
                ' Each column is summed on its own and the sums are then added. For example,
                ' interest 1000 and 500 plus points 200 and NULL give 1500 + 200 = 1700, with
                ' TotalFormCount 2.
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) As FederalTaxWithheld,
                            SUM(IfNull(frm.AmtMortgageInterest, 0)) +
                            SUM(IfNull(frm.AmtPointPaid, 0)) As TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1098E"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtLoanInterest, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' For this form, as for 1099A below, both amounts are the constant 0, so only the form
            ' count carries information.
            Case "IrsFormData1098T"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099A"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099B"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtProceeds, 0)) + 
                            SUM(IfNull(frm.AmtBartering, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099C"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtDebt, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Cap"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtAggregate, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Six dividend and distribution columns are summed separately and then added. A NULL
            ' in one column adds 0 through IfNull, while the other columns of that row still
            ' count.
            Case "IrsFormData1099Div"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtTotalDividends, 0)) +
                            SUM(IfNull(frm.AmtTotalCapital, 0)) +
                            SUM(IfNull(frm.AmtNonDividend, 0)) +
                            SUM(IfNull(frm.AmtCashLiquidation, 0)) +
                            SUM(IfNull(frm.AmtNonCashLiquidation, 0)) +
                            SUM(IfNull(frm.AmtExemptInterest, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Only the withholding column comes from the table, and the reported total is the
            ' constant 0.
            Case "IrsFormData1099G"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' In this table, withholding comes from FederalIncome, not from an AmtFederalTax
            ' column as in most other branches.
            Case "IrsFormData1099Int"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.FederalIncome, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.InterestIncome, 0)) +
                            SUM(IfNull(frm.USSavingsAndTreas, 0)) +
                            SUM(IfNull(frm.TaxExempt, 0)) +
                            SUM(IfNull(frm.MarketDiscount, 0)) +
                            SUM(IfNull(frm.BondPremium, 0)) +
                            SUM(IfNull(frm.BondPremiumOnTaxExempt, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Ltc"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossBenefits, 0)) +
                            SUM(IfNull(frm.AmtDeathBenefits, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Besides adding ten amount columns, this branch sets WithNEC from the summed
            ' nonemployee compensation. Per-form values of 0 and 250 sum to 250 and give WithNEC
            ' 1. All-zero or all-NULL values give 0, and so do values that cancel, such as 100 and
            ' -100.
            Case "IrsFormData1099Misc"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalIncomeTaxWithheld, 0)) As FederalTaxWithheld,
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
                            CASE SUM(IfNull(frm.AmtNONEeCompensatiON, 0))
                                WHEN 0 THEN
                                0
                                ELSE
                                1
                                END AS WithNEC "
            ' Five original-issue-discount related columns are added into the reported total, with
            ' AmtFederalTax as withholding.
            Case "IrsFormData1099Oid"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtOriginalIssue, 0)) +
                            SUM(IfNull(frm.AmtPeriodicInterest, 0)) +
                            SUM(IfNull(frm.AmtMaketDiscount, 0)) +
                            SUM(IfNull(frm.AmtAcquisition, 0)) +
                            SUM(IfNull(frm.AmtUsTreasury, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Patr"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtPatronage, 0)) +
                            SUM(IfNull(frm.AmtNonPatronage, 0)) +
                            SUM(IfNull(frm.AmtPerUnit, 0)) +
                            SUM(IfNull(frm.AmtDomestic, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Q"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099R"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099S"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossProceeds, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Sa"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' The 3921 and 3922 branches add price and fair-market-value columns into the total
            ' and report no withholding.
            Case "IrsFormData3921"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtExercisePrice, 0)) +
                            SUM(IfNull(frm.AmtFairMarket, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData3922"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtFMVGrant, 0)) +
                            SUM(IfNull(frm.AmtFMVExercise, 0)) +
                            SUM(IfNull(frm.AmtExercisePrice, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Eleven contribution and valuation columns are added, and withholding is the constant
            ' 0.
            Case "IrsFormData5498"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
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
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtESA, 0)) +
                            SUM(IfNull(frm.AmtRollover, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData5498Sa"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtTotalContributions, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' W2G takes withholding from AmtFederalTax and the total from AmtReportWinnings.
            Case "IrsFormDataW2G"
                sqlString += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtReportWinnings, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
        End Select
        ' The inner joins count only forms linked to a recipient of this filer, and voided forms
        ' are excluded. If no form passes the filters, the grouped subquery has no rows and the
        ' whole query returns none. The integer filerId is converted to text by the concatenation.
        sqlString += "FROM Filer f 
                    INNER JOIN Recipient r ON f.Id = r.FilerId 
                    INNER JOIN " & taxForm & " frm ON r.Id = frm.RecipientId
                    WHERE f.Id = " & filerId & " and frm.IsVoid = 0 "

        ' The corrected filter is added only when the flag is 1. Any other value, including 0,
        ' leaves corrected and uncorrected forms both counted.
        If isCorrected = 1 Then
            sqlString += " And frm.IsCorrected = " & isCorrected
        End If
        ' An isEfiled value of 2 skips the e-file filter entirely. Any other value, such as 0 or
        ' 1, keeps only forms whose IsEFile equals it.
        If Not isEfiled = 2 Then
            sqlString += " And frm.IsEFile = " & isEfiled
        End If
        ' Grouping by f.Id yields at most one row, because the WHERE already fixes f.Id. The outer
        ' joins go back through Filer to BusinessEntity via FilerEntityId to add name, address and
        ' contact fields. A filer without a matching BusinessEntity row yields no result.
        sqlString += " GROUP BY f.Id) AS t1 
                    INNER JOIN Filer f2 ON t1.Id = f2.Id
                    INNER JOIN BusinessEntity b ON b.id = f2.FilerEntityId;"

        Return sqlString
    End Function

    ''' <summary>
    ''' Here taxForm names a flag column of IrsFormData1096, such as IsFiled1099Misc, not a
    ''' form-data table. The INSERT sets that flag to 1 and FILING to 'P' for every TEMP1096 row.
    ''' TEMP1096 must supply totalForms, FederalIncomeTaxWithheld, TotalAmount and FilerId.
    ''' </summary>
    Public Shared Function Create1096(ByRef taxForm As String) As String
        Dim withNEC As String
        Dim sqlString As String
        sqlString = "INSERT INTO IrsFormData1096 (TotalFormCount, FederalTaxWithheld, 
                TotalReportedAmount, IsNonEeCompensationOn1099Misc, 
                FilerId, " & taxForm & ", FILING) 
                SELECT totalForms, FederalIncomeTaxWithheld, 
                TotalAmount, "
        ' Only for the 1099-MISC flag is the NEC marker read from TEMP1096's WithNEC column, and
        ' other forms insert the literal 0. So TEMP1096 needs a WithNEC column only in that case.
        ' Tracing "IsFiled1099Misc" gives "TotalAmount, WithNEC, FilerId, 1, 'P' FROM TEMP1096;".
        If taxForm = "IsFiled1099Misc" Then
            withNEC = "WithNEC"
        Else
            withNEC = "0"
        End If
        ' The literal 1 lands in the taxForm flag column and 'P' in FILING, matching the column
        ' order in the INSERT list above.
        sqlString += withNEC & ", FilerId, 1, 'P' FROM TEMP1096;"
        Return sqlString
    End Function

    ''' <summary>
    ''' Overwrites the three totals of existing IrsFormData1096 rows from Temp1096, which SQLite
    ''' treats as the same table as TEMP1096 since table names ignore case. A row changes only if
    ''' its filer appears in Temp1096, its taxForm flag is 1 and FILING is 'P'. The flag test sits
    ''' inside the correlated IN subquery, so a row failing it gets an empty set and is left alone.
    ''' Each scalar subquery takes the first matching Temp1096 row. IsNonEeCompensationOn1099Misc is
    ''' not touched.
    ''' </summary>
    Public Shared Function Update1096(ByRef taxForm As String) As String
        Return "UPDATE IrsFormData1096 SET TotalFormCount = (SELECT t2.totalForms FROM Temp1096 t2 
                WHERE t2.filerid = IrsFormData1096.filerid),
                TotalReportedAmount = (SELECT t2.TotalAmount FROM Temp1096 t2 
                WHERE t2.filerid = IrsFormData1096.filerid),
                FederalTaxWithheld = (SELECT t2.FederalIncomeTaxWithheld FROM Temp1096 t2 
                WHERE t2.filerid = IrsFormData1096.filerid)    
                WHERE FilerId IN (SELECT filerId FROM Temp1096 t2 
                WHERE t2.filerid= IrsFormData1096.Filerid 
                AND irsformdata1096." & taxForm & " = 1 and IrsFormData1096.FILING='P');"
    End Function

    ''' <summary>
    ''' Deletes only rows for this filer that are pending ('P') and have the named flag column set
    ''' to 1. Rows of other filers, other FILING values or other form flags stay. As in Create1096,
    ''' taxForm is a column name placed into the text unquoted.
    ''' </summary>
    Public Shared Function DeleteTax1096(ByRef filerId As Integer, ByRef taxForm As String) As String
        Return "DELETE From IrsFormData1096 WHERE FilerId = " & filerId & " AND FILING = 'P' AND " & taxForm & " =1;"
    End Function

    ''' <summary>
    ''' Returns one multi-statement script, so the caller must run it in a way that executes every
    ''' statement rather than only the first. IrsFormDataW3 must already exist and have every column
    ''' named in the copy-back INSERT. Otherwise the CREATE TABLE AS SELECT or the INSERT fails and
    ''' the transaction is left open.
    ''' </summary>
    Public Shared Function CreateTableW3() As String
        ' The steps run in this order. Current rows are copied to a staging table, and the
        ' original is dropped and recreated with this schema, including the foreign key to Filer.
        ' The rows are copied back with their Id values kept, so existing references and later
        ' AUTOINCREMENT numbering carry on, and then the staging table is dropped. Foreign-key
        ' enforcement is switched off before the swap and back on before COMMIT.
        Return "BEGIN TRANSACTION;
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
				CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormDataW3;
				DROP TABLE IrsFormDataW3;
				CREATE TABLE IrsFormDataW3 (
					Id                       INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					FilerId                  INTEGER,
					ControlNo                VARCHAR (11)    COLLATE NOCASE,
					is941                    BOOLEAN         DEFAULT (0),
					isMilitary               BOOLEAN         DEFAULT (0),
					is943                    BOOLEAN         DEFAULT (0),
					is944                    BOOLEAN         DEFAULT (0),
					isCT1                    BOOLEAN         DEFAULT (0),
					isHousehold              BOOLEAN         DEFAULT (0),
					isMedicare               BOOLEAN         DEFAULT (0),
					isNoneApply              BOOLEAN         DEFAULT (0),
					is501c                   BOOLEAN         DEFAULT (0),
					isNon501c                BOOLEAN         DEFAULT (0),
					isStateLocal             BOOLEAN         DEFAULT (0),
					isFederal                BOOLEAN         DEFAULT (0),
					IsSickPay                BIT             DEFAULT (0),
					W2Num                    INTEGER,
					Establishment            VARCHAR (30)    COLLATE NOCASE,
					OtherEIN                 VARCHAR (11)    COLLATE NOCASE,
					OfficeOnly               VARCHAR (30)    COLLATE NOCASE,
					EmployerFaxNum           VARCHAR (30)    COLLATE NOCASE,
					SumWages                 DECIMAL (16, 2),
					SumFedIncomeTWH          DECIMAL (16, 2),
					SumSSWages               DECIMAL (16, 2),
					SumSSTWH                 DECIMAL (16, 2),
					SumMedicareWagesTips     DECIMAL (16, 2),
					SumMedicareTWH           DECIMAL (16, 2),
					SumSSTips                DECIMAL (16, 2),
					SumAllocatedTips         DECIMAL (16, 2),
					SumDependentCareBenefits DECIMAL (16, 2),
					SumNonqualifiedPlans     DECIMAL (16, 2),
					SumDeferred              DECIMAL (16, 2),
					ThirdPartySickPay        VARCHAR (30)    COLLATE NOCASE,
					AmtThirdPartyIncomeTax   DECIMAL (16, 2),
					StateCode                VARCHAR (2),
					StateId                  VARCHAR (20),
					SumStateWages            DECIMAL (16, 2),
					SumStateTax              DECIMAL (16, 2),
					SumLocalWages            DECIMAL (16, 2),
					SumLocalTax              DECIMAL (16, 2),
					IsEfile                  BOOLEAN,
				CONSTRAINT FK_IrsFormW3_Filer FOREIGN KEY (FilerId)
				REFERENCES Filer (Id) ON DELETE NO ACTION
									  ON UPDATE NO ACTION);
				INSERT INTO IrsFormDataW3 (Id, FilerId, ControlNo, is941, isMilitary, is943, is944, isCT1, isHousehold, isMedicare,
                    isNoneApply, is501c, isNon501c, isStateLocal, isFederal, IsSickPay, W2Num, Establishment, OtherEIN, OfficeOnly,
                    EmployerFaxNum, SumWages, SumFedIncomeTWH, SumSSWages, SumSSTWH, SumMedicareWagesTips, SumMedicareTWH, SumSSTips,
                    SumAllocatedTips, SumDependentCareBenefits, SumNonqualifiedPlans, SumDeferred, ThirdPartySickPay,
                    AmtThirdPartyIncomeTax, StateCode, StateId, SumStateWages, SumStateTax, SumLocalWages, SumLocalTax, IsEfile)
				SELECT Id, FilerId, ControlNo, is941, isMilitary, is943, is944, isCT1, isHousehold, isMedicare,
					isNoneApply, is501c, isNon501c, isStateLocal, isFederal, IsSickPay, W2Num, Establishment, OtherEIN, OfficeOnly,
					EmployerFaxNum, SumWages, SumFedIncomeTWH, SumSSWages, SumSSTWH, SumMedicareWagesTips, SumMedicareTWH, SumSSTips,
					SumAllocatedTips, SumDependentCareBenefits, SumNonqualifiedPlans, SumDeferred, ThirdPartySickPay, AmtThirdPartyIncomeTax,
					StateCode, StateId, SumStateWages, SumStateTax, SumLocalWages, SumLocalTax, IsEfile FROM sqlitestudio_temp_table;
				DROP TABLE sqlitestudio_temp_table;
				PRAGMA foreign_keys = 1;
				COMMIT;"
    End Function
End Class
