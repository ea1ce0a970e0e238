' Builds SQL text for a SQLite database of tax form records. Most methods return a per-filer
' summary query for one form table, and a few return schema statements that probe a column, add
' one, rebuild a form table or recreate a view. Every summary query has the same five result
' columns (Id, totalForms, FederalIncomeTaxWithheld, TotalAmount, WithNEC), so a caller can read
' results from any form type the same way. Each summary query needs the caller to bind @FilerId
' and ends in a WHERE clause, sometimes narrowed by an IsEFile filter chosen from filingMethod. No
' method runs SQL or keeps state; each only returns a string.
Partial Public Class QueryBuilder

    Public Shared Function Get1099IntDataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        ' The query has no GROUP BY, so it yields one row: COUNT(1) counts the matching forms, and
        ' f.Id is a bare column, which SQLite allows. With no matching forms, totalForms is 0
        ' while f.Id and every SUM come back NULL, because SQLite's SUM over no rows is NULL.
        ' IfNull only replaces NULLs inside each row. For example, two forms with InterestIncome
        ' 100 and 50, and TaxExempt NULL and 20, give TotalAmount 150 + 20 = 170.
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.FederalIncome, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.InterestIncome, 0)) +
                                            SUM(IfNull(frm.USSavingsAndTreas, 0)) +
                                            SUM(IfNull(frm.TaxExempt, 0)) +
                                            SUM(IfNull(frm.MarketDiscount, 0)) +
                                            SUM(IfNull(frm.BondPremium, 0)) +
                                            SUM(IfNull(frm.BondPremiumOnTaxExempt, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099Int frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        ' The comparison is exact string equality, so values such as " 0" or "e" fall through to
        ' no filter. The filter text starts with a space so it joins cleanly to the trailing
        ' "@FilerId ", and it ends with one so more SQL can follow without tokens running
        ' together.
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        ' When filingMethod matched neither branch, filing is still String.Empty and the base
        ' query comes back unchanged.
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' The SELECT succeeds only when IrsFormData1099Ltc exists and has an InsuredCity column;
    ''' otherwise SQLite raises an error. Running it therefore shows whether that column is present.
    ''' On success it returns one row per form.
    ''' </summary>
    Public Shared Function Check1099Ltctable() As String
        Return "Select InsuredCity from IrsFormData1099Ltc;"
    End Function
    ''' <summary>
    ''' Readers of the view see the alias names (COMPFEDID, PERSID, R_SSN and so on), not the table
    ''' column names. Columns selected without AS, such as Phone, IsQualifiedContract, InsuredTaxId
    ''' or IsVoid, keep their own names. The view's SELECT sorts by filer name, then recipient tax
    ''' id, then second name, then first name.
    ''' </summary>
    Public Shared Function CreateView1099Ltc() As String
        ' This is a batch of two statements. DROP VIEW without IF EXISTS errors when the view is
        ' absent, so the view must already exist. Every join but lkupCountry's is INNER, so a form
        ' is listed only when its recipient, filer and filer entity exist, whatever its
        ' recipient's country code. Only forms with IsFinished = 1 appear. FilerZip and RecZip join
        ' the country code, a comma, two spaces and the postal code, e.g. 'US' and '10001' give
        ' 'US,  10001'; if either part is NULL the whole value is NULL. DateCertified comes back
        ' as '' instead of NULL.
        Return "DROP VIEW viewForm1099LtcPerRecipientPerFiler;
                CREATE VIEW viewForm1099LtcPerRecipientPerFiler AS
                SELECT Filer.Id AS COMPFEDID,
                       FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,        
                       FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
                       FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
                       FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
                       FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
                       FilerEntity.Phone, Recipient.Id AS PERSID,
                       RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
                       RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
                       RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
                       RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
                       RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
                       RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
                       L99.IsFinished AS FINISHED, L99.ClientId AS ID_CLIENT, L99.AccountNumber AS ACCT_NO,
                       L99.IsQualifiedContract, L99.AmtGrossBenefits AS GrossBenefits, L99.AmtDeathBenefits AS DeathBenefits,
                       L99.IsPerDiem, L99.IsReimbursed, L99.InsuredTaxId, L99.InsuredName1, L99.InsuredName2,
                       L99.InsuredAddress1, L99.InsuredCity, L99.InsuredState, L99.InsuredZip,
                       L99.IsChronically, L99.IsTerminally, ifnull(L99.DateCertified, '') AS DateCertified,
                       L99.IsVoid, L99.IsCorrected
                  FROM BusinessEntity AS RecipientEntity
                       INNER JOIN
                       Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId
                       INNER JOIN
                       Filer ON Recipient.FilerId = Filer.Id
                       INNER JOIN
                       BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
                       LEFT JOIN
                       lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code
                       INNER JOIN
                       IrsFormData1099Ltc AS L99 ON Recipient.Id = L99.RecipientId
                 WHERE (L99.IsFinished = 1) 
                 ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function
    ''' <summary>
    ''' Same shape as the other summary queries, over IrsFormData1099LTC, which is the same table
    ''' the view reads as IrsFormData1099Ltc, since SQLite table names ignore case. No withholding
    ''' column is read: FederalIncomeTaxWithheld sums a constant 0, so it is 0 when forms match and
    ''' NULL when none do. TotalAmount adds gross and death benefits; a single form with 1,000 and
    ''' 250 gives 1,250.
    ''' </summary>
    Public Shared Function Get1099LtcDataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtGrossBenefits, 0)) +
                                            SUM(IfNull(frm.AmtDeathBenefits, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099LTC frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' Summarizes the filer's IrsFormData1099Misc forms. Federal withholding comes from
    ''' AmtFederalIncomeTaxWithheld, and ten payment columns are summed into TotalAmount. The
    ''' filingMethod filter works exactly as in the other summary queries.
    ''' </summary>
    Public Shared Function Get1099MiscDataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        ' WithNEC is 1 when the total of AmtNONEeCompensatiON over all matched forms is nonzero.
        ' Forms with 0 and 250 total 250, which gives 1, while 300 and -300 cancel to 0, which
        ' gives 0. With no matched forms the sum is NULL, CASE NULL WHEN 0 does not match, and the
        ' ELSE branch yields 1. Only this query computes WithNEC; every other summary query here
        ' returns the literal 0.
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                                SUM(IfNull(frm.AmtFederalIncomeTaxWithheld, 0)) AS FederalIncomeTaxWithheld,
                                                SUM(IfNull(frm.AmtRent, 0)) + 
                                                SUM(IfNull(frm.AmtRoyalties, 0)) + 
                                                SUM(IfNull(frm.AmtOtherIncome, 0)) + 
                                                SUM(IfNull(frm.AmtFishingBoatProceeds, 0)) + 
                                                SUM(IfNull(frm.AmtMedicalPayments, 0)) + 
                                                SUM(IfNull(frm.AmtNONEeCompensatiON, 0)) + 
                                                SUM(IfNull(frm.AmtSubstitutePayInLieuDivOrInt, 0)) + 
                                                SUM(IfNull(frm.AmtCropInsuranceProceeds, 0)) + 
                                                SUM(IfNull(frm.AmtExcessGoldParachutePmt, 0)) + 
                                                SUM(IfNull(frm.AmtGrossProceedsPaidAttorney, 0)) AS TotalAmount,
                                                CASE SUM(IfNull(frm.AmtNONEeCompensatiON, 0))
                                                    WHEN 0 THEN
                                                    0
                                                    ELSE
                                                    1
                                                    END AS WithNEC
                                                FROM Filer f 
                                                INNER JOIN Recipient r ON f.Id = r.FilerId 
                                                INNER JOIN IrsFormData1099Misc frm ON r.Id = frm.RecipientId
                                                WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' Withholding is the sum of AmtFederalTax, and TotalAmount adds five amount columns of
    ''' IrsFormData1099OID. Column names are used exactly as spelled, for example AmtMaketDiscount.
    ''' Renaming a table column therefore breaks this text only when the query runs, not when the
    ''' program compiles.
    ''' </summary>
    Public Shared Function Get1099OidDataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtOriginalIssue, 0)) +
                                            SUM(IfNull(frm.AmtPeriodicInterest, 0)) +
                                            SUM(IfNull(frm.AmtMaketDiscount, 0)) +
                                            SUM(IfNull(frm.AmtAcquisition, 0)) +
                                            SUM(IfNull(frm.AmtUsTreasury, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099OID frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' Probes for AmtQualifiedPayment, the same column CreateTable1099Patr adds. The SELECT errors
    ''' while the column or the table is missing and succeeds once the column exists.
    ''' </summary>
    Public Shared Function Check1099PatrTable() As String
        Return "Select AmtQualifiedPayment from IrsFormData1099Patr;"
    End Function
    ''' <summary>
    ''' Adds AmtQualifiedPayment as a nullable DECIMAL(13,2), and existing rows hold NULL in it.
    ''' SQLite rejects ADD COLUMN for a name the table already has, so running this after the column
    ''' exists fails inside the transaction. Check1099PatrTable is the matching probe.
    ''' </summary>
    Public Shared Function CreateTable1099Patr() As String
        Return "BEGIN TRANSACTION;
                ALTER TABLE IrsFormData1099Patr ADD COLUMN AmtQualifiedPayment DECIMAL(13,2) NULL;
                COMMIT;"
    End Function
    ''' <summary>
    ''' TotalAmount sums the patronage, non-patronage, per-unit and domestic amounts across the
    ''' filer's IrsFormData1099PATR rows, and withholding comes from AmtFederalTax.
    ''' AmtQualifiedPayment, the column added by CreateTable1099Patr, does not enter the total.
    ''' </summary>
    Public Shared Function Get1099PatrDataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtPatronage, 0)) +
                                            SUM(IfNull(frm.AmtNonPatronage, 0)) +
                                            SUM(IfNull(frm.AmtPerUnit, 0)) +
                                            SUM(IfNull(frm.AmtDomestic, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099PATR frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' Only one amount column is read, so TotalAmount is just the summed AmtGrossDistribution; two
    ''' forms with 400 and 600 give 1,000. FederalIncomeTaxWithheld is a sum of constant zeros: 0
    ''' with matches, NULL with none.
    ''' </summary>
    Public Shared Function Get1099QDataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099Q frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' Rebuilds IrsFormData1099R with the schema below while keeping its rows. The steps are: copy
    ''' every row to a temp table, drop the original, create it anew with the listed columns, types,
    ''' NOCASE collations, NOT NULL rules and the foreign key to Recipient, copy the rows back, then
    ''' drop the temp table. The steps must run in this order. Dropping the original before copying
    ''' would lose the data, and creating the new table before dropping the old one would clash on
    ''' the name.
    ''' </summary>
    Public Shared Function CreateTable1099R() As String
        ' The leftover temp table is dropped first so that CREATE TABLE ... AS cannot fail on an
        ' existing name. The INSERT names Id explicitly, so each row keeps its old Id and any
        ' reference to it still finds the same row. Every named column must exist in the old
        ' table, and the column and SELECT lists must stay in the same order. An old row holding
        ' NULL in a column that is now NOT NULL makes the INSERT fail. Dropping the original also
        ' drops its indexes, which is why the RecipientId index is created again at the end.
        Return "BEGIN TRANSACTION;
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
				CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData1099R;
				DROP TABLE IrsFormData1099R;
				CREATE TABLE IrsFormData1099R (
					Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					RecipientId            INTEGER         NOT NULL,
					IrsForm1096Id          INT,
					RecipientIrsFormDataId INT,
					AccountNumber          NCHAR (20)      COLLATE NOCASE,
					IsFATCA                BIT             NOT NULL,
					PaymentDate            DATE            COLLATE NOCASE,
					AmtGrossDistribution   DECIMAL (13, 2),
					AmtTaxable             DECIMAL (13, 2),
					IsNotDetermined        BIT             NOT NULL,
					IsTotalDistribution    BIT             NOT NULL,
					AmtCapitalGain         DECIMAL (13, 2),
					AmtFederalTax          DECIMAL (13, 2),
					AmtInsurance           DECIMAL (13, 2),
					AmtSecurities          DECIMAL (13, 2),
					DistributionCode       NCHAR (2)       COLLATE NOCASE,
					IsIRASEPSIMPLE         BIT             NOT NULL,
					AmtOther               DECIMAL (13, 2),
					PercentOther           INT,
					YourPercentage         INT,
					AmtTotalContribution   DECIMAL (13, 2),
					AmtToIRR               DECIMAL (13, 2),
					FirstYearOfRoth        INT,
					StateTaxWithheld1      DECIMAL (13, 2),
					StateTaxWithheld2      DECIMAL (13, 2),
					State1                 NCHAR (2)       COLLATE NOCASE,
					State2                 NCHAR (2)       COLLATE NOCASE,
					StateIdNo1             NCHAR (20)      COLLATE NOCASE,
					StateIdNo2             NCHAR (20)      COLLATE NOCASE,
					StateDistribution1     DECIMAL (13, 2),
					StateDistribution2     DECIMAL (13, 2),
					LocalTaxWithheld1      DECIMAL (13, 2),
					LocalTaxWithheld2      DECIMAL (13, 2),
					Local1                 NCHAR (15)      COLLATE NOCASE,
					Local2                 NCHAR (15)      COLLATE NOCASE,
					LocalDistribution1     DECIMAL (13, 2),
					LocalDistribution2     DECIMAL (13, 2),
					IsVoid                 BIT             NOT NULL,
					IsCorrected            BIT             NOT NULL,
					TaxYear                INT             NOT NULL,
					IsPrinted              BIT             NOT NULL,
					ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
					IsEFile                BIT             NOT NULL,
					IsFinished             BIT             NOT NULL,
					CONSTRAINT FK_IrsFormData1099rRecipient FOREIGN KEY (RecipientId)
					REFERENCES Recipient (Id) ON DELETE NO ACTION
											  ON UPDATE NO ACTION);
				INSERT INTO IrsFormData1099R (Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, IsFATCA,
                    PaymentDate, AmtGrossDistribution, AmtTaxable, IsNotDetermined, IsTotalDistribution, AmtCapitalGain,
                    AmtFederalTax, AmtInsurance, AmtSecurities, DistributionCode, IsIRASEPSIMPLE, AmtOther, PercentOther,
                    YourPercentage, AmtTotalContribution, AmtToIRR, FirstYearOfRoth, StateTaxWithheld1, StateTaxWithheld2,
                    State1, State2, StateIdNo1, StateIdNo2, StateDistribution1, StateDistribution2, LocalTaxWithheld1,
                    LocalTaxWithheld2, Local1, Local2, LocalDistribution1, LocalDistribution2,
                    IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
                SELECT Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, IsFATCA, PaymentDate, AmtGrossDistribution,
                    AmtTaxable, IsNotDetermined, IsTotalDistribution, AmtCapitalGain, AmtFederalTax, AmtInsurance, AmtSecurities,
                    DistributionCode, IsIRASEPSIMPLE, AmtOther, PercentOther, YourPercentage, AmtTotalContribution, AmtToIRR,
                    FirstYearOfRoth, StateTaxWithheld1, StateTaxWithheld2, State1, State2, StateIdNo1, StateIdNo2,
                    StateDistribution1, StateDistribution2, LocalTaxWithheld1, LocalTaxWithheld2, Local1, Local2,
                    LocalDistribution1, LocalDistribution2, IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished
                FROM sqlitestudio_temp_table;
				DROP TABLE sqlitestudio_temp_table;
				CREATE INDEX IX_FK_IrsFormData1099RRecipient ON IrsFormData1099R (RecipientId);
				PRAGMA foreign_keys = 1;
				COMMIT;"
    End Function
    ''' <summary>
    ''' Withholding is the summed AmtFederalTax, and TotalAmount is AmtGrossDistribution alone.
    ''' AmtTaxable and the state and local amounts of the rebuilt table do not enter either figure.
    ''' </summary>
    Public Shared Function Get1099RDataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099R frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' Totals AmtGrossProceeds over the filer's IrsFormData1099S forms; three forms with 100,000, 0
    ''' and NULL give 100,000. No withholding column is read, so FederalIncomeTaxWithheld is the sum
    ''' of constant zeros.
    ''' </summary>
    Public Shared Function Get1099SDataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtGrossProceeds, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099S frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' Apart from the table, IrsFormData1099SA, the text matches Get1099QDataForAll: TotalAmount is
    ''' the summed AmtGrossDistribution and withholding is a sum of zeros.
    ''' </summary>
    Public Shared Function Get1099SaDataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099SA frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' TotalAmount adds the summed AmtExercisePrice and AmtFairMarket of IrsFormData3921; one form
    ''' with 10 and 25 contributes 35. FederalIncomeTaxWithheld is 0 when forms match and NULL when
    ''' none do.
    ''' </summary>
    Public Shared Function Get3921DataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                    SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                    SUM(IfNull(frm.AmtExercisePrice, 0)) +
                                    SUM(IfNull(frm.AmtFairMarket, 0)) AS TotalAmount,
                                    0 AS WithNEC
                                    FROM Filer f 
                                    INNER JOIN Recipient r ON f.Id = r.FilerId 
                                    INNER JOIN IrsFormData3921 frm ON r.Id = frm.RecipientId
                                    WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' TotalAmount adds three value columns of IrsFormData3922: AmtFMVGrant, AmtFMVExercise and
    ''' AmtExercisePrice. One form with 12, 15 and 10 gives 37, and a second form with only
    ''' AmtExercisePrice 10 raises it to 47.
    ''' </summary>
    Public Shared Function Get3922DataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtFMVGrant, 0)) +
                                            SUM(IfNull(frm.AmtFMVExercise, 0)) +
                                            SUM(IfNull(frm.AmtExercisePrice, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData3922 frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' TotalAmount is the sum of eleven column totals across IrsFormData5498. A NULL in any column
    ''' counts as 0 for that row, so a form with only AmtRollover 5,000 set adds exactly 5,000. No
    ''' withholding column is read.
    ''' </summary>
    Public Shared Function Get5498DataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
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
                                            SUM(IfNull(frm.AmtRepayments, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData5498 frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' Totals AmtESA and AmtRollover from IrsFormData5498ESA; forms with (2,000, NULL) and (NULL,
    ''' 500) give 2,500. FederalIncomeTaxWithheld is a sum of constant zeros.
    ''' </summary>
    Public Shared Function Get5498EsaDataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtESA, 0)) +
                                            SUM(IfNull(frm.AmtRollover, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData5498ESA frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' Only AmtTotalContributions of IrsFormData5498SA feeds TotalAmount, and withholding is a sum
    ''' of zeros. The filingMethod filter works as in the other summary queries.
    ''' </summary>
    Public Shared Function Get5498SaDataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtTotalContributions, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData5498SA frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function
    ''' <summary>
    ''' Withholding is the summed AmtFederalTax, and the total is the summed AmtReportWinnings of
    ''' IrsFormDataW2G. Two forms with winnings of 1,200 and 3,000 give TotalAmount 4,200, and their
    ''' AmtFederalTax values, for example 288 and NULL, give 288.
    ''' </summary>
    Public Shared Function GetW2GDataForAll(ByRef filingMethod As String) As String
        Dim filing As String = String.Empty
        Dim subQuery As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtReportWinnings, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormDataW2G frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then
            filing = " and frm.IsEFile = 1 "
        ElseIf filingMethod = "1" Then
            filing = " and frm.IsEFile = 0 "
        End If
        Return subQuery & filing
    End Function

End Class
