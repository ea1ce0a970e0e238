' Builds SQLite scripts that recreate the reporting views for each tax form table, and for one of
' them a per-filer totals view. Each function returns one string holding a DROP VIEW and then a
' CREATE VIEW, and nothing here executes SQL, so whoever runs the text must run both statements
' together. Each detail view follows the same chain: form row to Recipient, to the recipient's
' BusinessEntity, to Filer, to the filer's BusinessEntity. Each keeps only rows with IsFinished =
' 1. The views share aliases such as COMPFEDID, P_NAME, R_SSN, PERSID and ID_CLIENT, so code
' reading different forms can use the same column names.
Partial Public Class QueryBuilder

    ''' <summary>
    ''' Returns the 1099-G script. COMPFEDID is Filer.Id, the row key, while FEDERALID is the filer
    ''' entity's TaxId, so the two must not be swapped. FilerZip and RecZip join country code and
    ''' postal code with a comma and two spaces. For example, 'US' and '12345' become 'US,  12345'.
    ''' Because SQLite's || yields null when any operand is null, a missing country code or postal
    ''' code makes the whole zip column null.
    ''' </summary>
    Public Shared Function CreateView1099G() As String
        ' Every script here has the same shape: a DROP VIEW without IF EXISTS, then CREATE VIEW.
        ' The view must therefore already exist, or SQLite fails at the drop. The joins are INNER,
        ' so a form appears only when its recipient, the recipient's BusinessEntity, the filer and
        ' the filer's BusinessEntity all exist. lkupCountry alone is LEFT joined, so a null or
        ' unlisted country code still lists the form. A code listed twice in lkupCountry would list
        ' each matching form twice.
        Return "Drop View viewForm1099gPerRecipientPerFiler;
            CREATE VIEW viewForm1099gPerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2, 
             FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
             FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity, 
             FilerEntity.AddressStateOrProvince AS FilerState, FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip, FilerEntity.Phone,
             RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX, 
             RecipientEntity.PersNameMiddle AS R_MNAME, Recipient.Id AS PERSID, g99.ClientId AS ID_CLIENT, 
             RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2, RecipientEntity.AddressCity AS RecCity, 
             RecipientEntity.AddressStateOrProvince AS RecState, RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip, 
             g99.AccountNumber AS ACCT_NO, g99.AmtUnemployment AS Unemployment, 
             g99.AmtStateRefunds AS StateRefunds, g99.Box2TaxYear, g99.AmtFederalTax AS FederalTax, g99.AmtRTAA AS RTAA, g99.AmtGrants AS Grants, 
             g99.AmtAgriculture AS Agriculture, g99.IsTradeIncome, g99.IsSecondTaxIdNoted AS TIN_2, g99.AmtMarketGain AS MarketGain, g99.State1, g99.State2, 
             g99.StateIDNo1, g99.StateIDNo2, g99.StateTaxWithheld1, g99.StateTaxWithheld2, g99.IsVoid, g99.IsCorrected, g99.IsFinished AS FINISHED
            FROM BusinessEntity AS RecipientEntity INNER JOIN
             Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId INNER JOIN
             Filer ON Recipient.FilerId = Filer.Id INNER JOIN
             BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT JOIN
             lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code INNER JOIN
             IrsFormData1099G AS g99 ON Recipient.Id = g99.RecipientId
            WHERE (g99.IsFinished = 1)
            ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Returns the 1099-INT script, with the same join chain and IsFinished filter as the 1099-G
    ''' view. Unlike the 1099-G view, most form amounts here keep their table names without an
    ''' alias, such as InterestIncome, EarlyWithdrawal and BondPremium. A report binding by name
    ''' must use exactly those names. IsFATCA is exposed as FATCA and IsSecondTaxIdNoted as TIN_2,
    ''' the same TIN_2 alias the 1099-G and 1099-MISC views use.
    ''' </summary>
    Public Shared Function CreateView1099Int() As String
        ' The WHERE keeps only rows whose IsFinished equals 1, so the FINISHED column reads 1 on
        ' every row of this view. A form saved with 0 or null is absent. None of these views
        ' selects a column from RecipientCountry, so its LEFT JOIN shapes the output only through
        ' how many rows match.
        Return "Drop View viewForm1099intPerRecipientPerFiler;
            CREATE VIEW viewForm1099intPerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME,
           FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location,
           FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
           FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity,
           FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameMiddle AS R_MNAME,
           RecipientEntity.PersNameLast AS R_LNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           Recipient.Id AS PERSID, i99.ClientId AS ID_CLIENT,
           i99.AccountNumber AS ACCT_NO, i99.IsFATCA AS FATCA,
           i99.IsSecondTaxIdNoted AS TIN_2, i99.PayerRTN,
           i99.InterestIncome, i99.EarlyWithdrawal, i99.USSavingsAndTreas,
           i99.FederalIncome, i99.Investment,
           i99.ForeignTax, i99.ForeignOrUSpossession,
           i99.TaxExempt, i99.SpecifiedPrivate,
           i99.MarketDiscount, i99.BondPremium,
           i99.BondPremiumOnTreasury,
           i99.BondPremiumOnTaxExempt, i99.TaxExemptAndCUSIPNo,
           i99.State1, i99.State2, i99.StateIDNo1, i99.StateIDNo2,
           i99.StateTaxWithheld1, i99.StateTaxWithheld2,
           i99.IsVoid, i99.IsCorrected, i99.IsFinished AS FINISHED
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
           IrsFormData1099Int AS i99 ON Recipient.Id = i99.RecipientId
     WHERE (i99.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Returns the 1099-MISC script. Its state columns are renamed to P_STATE1, P_STATE2,
    ''' P_STATEID1, P_STATEID2, STATETX1, STATETX2, STATEINC1 and STATEINC2. The 1099-G, 1099-INT
    ''' and 1099-R views instead pass State1 and StateIDNo1-style names through. Code that reads
    ''' state data by column name therefore needs per-form handling. DIR_SALES is a flag taken from
    ''' IsSoldResaleProducts5000Plus, listed among the amount columns.
    ''' </summary>
    Public Shared Function CreateView1099Misc() As String
        ' FINISHED and R_FNAME appear early in this SELECT, so column positions differ from the
        ' other views. Only readers that bind by ordinal are affected, since ORDER BY uses the
        ' aliases. For example, rows with P_NAME 'B' and 'A' come out 'A' first. Within one
        ' P_NAME, a null R_SSN sorts before any set value, because SQLite places nulls first in
        ' ascending order.
        Return "Drop View viewForm1099miscPerRecipientPerFiler;
            CREATE VIEW viewForm1099miscPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.TaxId AS MaskedTin,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME,
           Misc.IsFinished AS FINISHED,
           FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location,
           FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
           FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity,
           FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1,
           RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           Misc.ClientId AS ID_CLIENT, Misc.AccountNumber AS ACCT_NO,
           Misc.IsFATCA AS FATCA, Misc.IsSecondTaxIdNoted AS TIN_2,
           Misc.AmtRent AS RENTS, Misc.AmtRoyalties AS ROYALTY,
           Misc.AmtOtherIncome AS OTHER_INC, Misc.AmtFederalIncomeTaxWithheld AS FEDTX_WH,
           Misc.AmtFishingBoatProceeds AS FISH_BOAT, Misc.AmtMedicalPayments AS MED_PMTS,
           Misc.AmtNonEeCompensation AS NONEE_COM, Misc.AmtSubstitutePayInLieuDivOrInt AS SUB_PMTS,
           Misc.IsSoldResaleProducts5000Plus AS DIR_SALES, Misc.AmtCropInsuranceProceeds AS CROP_INS,
           Misc.AmtExcessGoldParachutePmt AS PARACHUTE, Misc.AmtGrossProceedsPaidAttorney AS ATTORNEYPAID,
           Misc.AmtSection409ADeferrals AS Deferral409A, Misc.AmtSection409AIncome AS Income409A,
           Misc.AmtTaxWithheldState01 AS STATETX1, Misc.AmtTaxWithheldState02 AS STATETX2,
           Misc.StateCode01 AS P_STATE1, Misc.StateCode02 AS P_STATE2,
           Misc.PayerStateCode01 AS P_STATEID1, Misc.PayerStateCode02 AS P_STATEID2,
           Misc.AmtIncomeState01 AS STATEINC1, Misc.AmtIncomeState02 AS STATEINC2,
           Misc.IsVoid, Misc.IsCorrected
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
           IrsFormData1099Misc AS Misc ON Recipient.Id = Misc.RecipientId
     WHERE (Misc.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Returns the 1099-PATR detail script. Naming differs from the other forms here. The
    ''' second-TIN flag comes from IsSecondTaxIdNoticed and is exposed as IsSecondNoticed, not
    ''' TIN_2. AmtOtherCredits is exposed as OtherCredits, while the text column OtherCredits is
    ''' renamed OtherDesc. In this view OtherCredits therefore means the amount, matching the
    ''' OtherCredits sum in IrsForm1099PatrTotals.
    ''' </summary>
    Public Shared Function CreateView1099Patr() As String
        ' Each form row joined through RecipientId gives its own view row. A recipient with two
        ' finished PATR forms appears twice, with the same recipient and filer columns repeated
        ' and only the p99 columns differing. This view has no FATCA column, unlike the 1099-INT,
        ' 1099-MISC and 1099-R views.
        Return "Drop View viewForm1099PatrPerRecipientPerFiler;
            CREATE VIEW viewForm1099PatrPerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, RecipientEntity.TaxId AS R_SSN,
               RecipientEntity.EntityName2 AS R_NAME2, RecipientEntity.PersNameFirst AS R_FNAME, p99.IsFinished AS FINISHED,
               FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
               FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
               FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
               FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip, FilerEntity.Phone,
               RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID, RecipientEntity.AddressStreetLine1 AS RecAddress1,
               RecipientEntity.AddressStreetLine2 AS RecAddress2, RecipientEntity.AddressCity AS RecCity,
               RecipientEntity.AddressStateOrProvince AS RecState, RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
               RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX, p99.ClientId AS ID_CLIENT,
               p99.AccountNumber AS ACCT_NO, p99.IsSecondTaxIdNoticed AS IsSecondNoticed, p99.AmtPatronage AS Patronage,
               p99.AmtNonPatronage AS NonPatronage, p99.AmtPerUnit AS PerUnit, p99.AmtFederalTax AS FederalTax, p99.AmtRedemption AS Redemption,
               p99.AmtDomestic AS Domestic, p99.AmtQualifiedPayment AS QualifiedPayment, p99.AmtInvestment AS Investment,
               p99.AmtWorkCredit AS WorkCredit, p99.AmtAdjustment AS Adjustment, p99.AmtOtherCredits AS OtherCredits, p99.OtherCredits AS OtherDesc,
               p99.IsVoid, p99.IsCorrected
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
               IrsFormData1099Patr AS p99 ON Recipient.Id = p99.RecipientId
         WHERE (p99.IsFinished = 1) 
         ORDER BY P_NAME,
                  R_SSN,
                  R_NAME2,
                  R_FNAME;"
    End Function

    ''' <summary>
    ''' Builds the per-filer totals for finished 1099-PATR forms. This query joins only Filer,
    ''' Recipient, the filer's BusinessEntity and IrsFormData1099Patr. It skips the recipient's
    ''' BusinessEntity, which the detail view requires. A form whose recipient has no
    ''' BusinessEntity row is summed here but missing from viewForm1099PatrPerRecipientPerFiler.
    ''' The two views need not add up to the same amounts.
    ''' </summary>
    Public Shared Function CreateView1099PatrTotals() As String
        ' The LEFT OUTER JOIN does not keep filers without forms. HAVING Patr.IsFinished = 1 drops
        ' every group whose form columns are null, so only filers with at least one finished form
        ' get a row. Because Patr.IsFinished and Filer.Id are both grouped, each such filer yields
        ' exactly one row. CountOfCOMPFEDID is COUNT(Filer.Id), which counts every finished form
        ' row in the group. For example, a filer with 3 finished forms gives 3 whether or not
        ' Phone is set.
        Return "DROP VIEW IrsForm1099PatrTotals;
            CREATE VIEW IrsForm1099PatrTotals AS
            SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, Patr.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                    FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, SUM(Patr.AmtPatronage) AS Patronage, 
                    SUM(Patr.AmtNonPatronage) AS NonPatronage, SUM(Patr.AmtPerUnit) AS PerUnit, SUM(Patr.AmtFederalTax) AS FederalTax, 
                    SUM(Patr.AmtRedemption) AS Redemption, SUM(Patr.AmtDomestic) AS Domestic, SUM(Patr.AmtQualifiedPayment) AS QualifiedPayements, 
                    SUM(Patr.AmtInvestment) AS Investment, SUM(Patr.AmtWorkCredit) AS WorkCredit, SUM(Patr.AmtAdjustment) AS Adjustment, 
                    SUM(Patr.AmtOtherCredits) AS OtherCredits, COUNT(Filer.Id) AS CountOfCOMPFEDID
            FROM Filer INNER JOIN
                     Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                     BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                     IrsFormData1099Patr AS Patr ON Recipient.Id = Patr.RecipientId
            GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, Patr.IsFinished, Filer.Id
            HAVING (Patr.IsFinished = 1);"
    End Function

    ''' <summary>
    ''' Returns the 1099-R script. PaymentDate is wrapped in ifnull, so a null date reaches readers
    ''' as an empty string and never as null. Every other r99 column, including the amounts, state
    ''' and local fields, passes through with its nulls kept. The state and local data come in
    ''' numbered pairs, from StateTaxWithheld1 and StateTaxWithheld2 through LocalDistribution1 and
    ''' LocalDistribution2, under their table names.
    ''' </summary>
    Public Shared Function CreateView1099R() As String
        ' Amount columns such as AmtGrossDistribution and AmtTaxable keep their Amt prefix here.
        ' The 1099-G view, by contrast, strips the prefix through aliases. The filer block is
        ' selected first and FINISHED sits after ID_CLIENT, which matters only to positional
        ' readers. Sorting uses the same four aliases as the 1099-G view, so ties on P_NAME and
        ' R_SSN fall to R_NAME2 and then R_FNAME.
        Return "Drop View viewForm1099rPerRecipientPerFiler;
            CREATE VIEW viewForm1099rPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME,
           FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location,
           FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
           FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity,
           FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN, Recipient.Id AS PERSID,
           r99.ClientId AS ID_CLIENT, r99.IsFinished AS FINISHED,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           r99.AccountNumber AS ACCT_NO, r99.IsFATCA AS FATCA, ifnull(r99.PaymentDate, '') AS PaymentDate, 
           r99.AmtGrossDistribution, r99.AmtTaxable, r99.IsNotDetermined, r99.IsTotalDistribution,
           r99.AmtCapitalGain, r99.AmtFederalTax, r99.AmtInsurance, r99.AmtSecurities,
           r99.DistributionCode, r99.IsIRASEPSIMPLE, r99.AmtOther, r99.PercentOther,
           r99.YourPercentage, r99.AmtTotalContribution, r99.AmtToIRR, r99.FirstYearOfRoth,
           r99.StateTaxWithheld1, r99.StateTaxWithheld2, r99.State1, r99.State2, r99.StateIdNo1, r99.StateIdNo2,
           r99.StateDistribution1, r99.StateDistribution2, r99.LocalTaxWithheld1, r99.LocalTaxWithheld2,
           r99.Local1, r99.Local2, r99.LocalDistribution1, r99.LocalDistribution2,
           r99.IsVoid, r99.IsCorrected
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
           IrsFormData1099R AS r99 ON Recipient.Id = r99.RecipientId
     WHERE (r99.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Returns the 1099-S script. ClosingDate goes through ifnull, so a missing date arrives as an
    ''' empty string while AmtGrossProceeds and AmtRealEstateTax keep any null. The property
    ''' description is spread over Description1 to Description3 exactly as stored. IsServices and
    ''' IsForeigner pass through as flags, without an alias.
    ''' </summary>
    Public Shared Function CreateView1099S() As String
        ' FEDERALID is listed right after COMPFEDID here, not after Location as in most other
        ' views, so only its position differs. As in every detail view, a recipient whose
        ' BusinessEntity row is missing drops out entirely. This is because RecipientEntity is the
        ' driving table of the INNER JOIN chain.
        Return "Drop View viewForm1099sPerRecipientPerFiler;
            CREATE VIEW viewForm1099sPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.TaxId AS FEDERALID,
           FilerEntity.EntityName1 AS P_NAME,
           FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
           FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity,
           FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.EntityName2 AS R_NAME2, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           s99.IsFinished AS FINISHED, s99.ClientId AS ID_CLIENT, s99.AccountNumber AS ACCT_NO,
           ifnull(s99.ClosingDate, '') AS ClosingDate, s99.AmtGrossProceeds,
           s99.Description1, s99.Description2, s99.Description3,
           s99.IsServices, s99.IsForeigner, s99.AmtRealEstateTax,
           s99.IsVoid, s99.IsCorrected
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
           IrsFormData1099S AS s99 ON Recipient.Id = s99.RecipientId
     WHERE (s99.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Returns the W-2G script. DateWon is passed through ifnull, so a null date becomes an empty
    ''' string. AmtReportWinnings, AmtWagerWinnings and AmtFederalTax are renamed to ReportWinnings,
    ''' WagerWinnings and FederalTax. State and local data are single columns (StateName, StateId,
    ''' LocalName and their amounts), not the numbered pairs the other forms expose.
    ''' </summary>
    Public Shared Function CreateViewW2G() As String
        ' This script opens with uppercase DROP VIEW, which SQLite reads the same as the
        ' mixed-case Drop View elsewhere, since keywords ignore case. Unlike the 1099 views, W-2G
        ' selects no AccountNumber, so no ACCT_NO column exists here. A report expecting ACCT_NO
        ' from every form would find it missing for this view.
        Return "DROP VIEW viewFormW2gPerRecipientPerFiler;
            CREATE VIEW viewFormW2gPerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
            RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
            RecipientEntity.PersNameFirst AS R_FNAME, w2g.IsFinished AS FINISHED,
            FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location,
            FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
            FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity,
            FilerEntity.AddressStateOrProvince AS FilerState, 
            FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
            FilerEntity.Phone, RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID,
            RecipientEntity.AddressStreetLine1 AS RecAddress1,
            RecipientEntity.AddressStreetLine2 AS RecAddress2,
            RecipientEntity.AddressCity AS RecCity,
            RecipientEntity.AddressStateOrProvince AS RecState,
            RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
            RecipientEntity.PersNameMiddle AS R_MNAME,
            RecipientEntity.PersNameSuffix AS R_SUFFIX, w2g.ClientId AS ID_CLIENT,
            w2g.AmtReportWinnings AS ReportWinnings,
            ifnull(w2g.DateWon, '') AS DateWon,
            w2g.WagerType, w2g.AmtFederalTax AS FederalTax,
            w2g.TransactionName, w2g.RaceName, w2g.AmtWagerWinnings AS WagerWinnings,
            w2g.CashierNumber, w2g.WindowNumber, w2g.FirstId, w2g.SecondId,
            w2g.StateName, w2g.StateId, w2g.StateWinnings, w2g.StateTaxWithheld,
            w2g.LocalWinnings, w2g.LocalTaxWithheld, w2g.LocalName,
            w2g.IsVoid, w2g.IsCorrected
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
            IrsFormDataW2g AS w2g ON Recipient.Id = w2g.RecipientId
        WHERE (w2g.IsFinished = 1) 
        ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>
    ''' Returns the W-2 script. ACCT_NO here comes from W2.ControlNo rather than an AccountNumber
    ''' column. The last flag is IsEFile, and there is no IsCorrected column, unlike every 1099 and
    ''' W-2G view in this class. The view also selects no R_NAME2. The four coded items appear as
    ''' CodeA to CodeD with matching AmtA to AmtD and year columns.
    ''' </summary>
    Public Shared Function CreateViewW2() As String
        ' Because R_NAME2 is not selected, the ORDER BY has only three keys. For example, two rows
        ' with the same P_NAME and R_SSN are ordered by R_FNAME alone, and a null first name sorts
        ' first. No column here is wrapped in ifnull, so every null in IrsFormDataW2 reaches
        ' readers as null, including OtherLine1 to OtherLine3 and LocalityName1 and LocalityName2.
        Return "Drop View viewFormW2PerRecipientPerFiler;
            CREATE VIEW viewFormW2PerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone, RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           W2.IsFinished AS FINISHED, W2.ClientId AS ID_CLIENT, W2.ControlNo AS ACCT_NO,
           W2.AmtWages AS Wages, W2.AmtFedIncomeTWH AS FEDTX_WH, W2.AmtSSWages AS SS_WAGES,
           W2.AmtSSTWH AS SSTX_WH, W2.AmtMedicareWagesTips AS MED_WAGES,
           W2.AmtMedicareTWH AS MEDTX_WH, W2.AmtSSTips AS SS_TIPS, W2.AmtAllocatedTips AS ALLOC_TIPS,
           W2.AmtDependentCareBenefits AS DEP_BENF, W2.AmtNonqualifiedPlans AS NON_PLAN,
           W2.VerificationCode,
           W2.CodeA, W2.CodeB, W2.CodeC, W2.CodeD, W2.AmtA, W2.AmtB, W2.AmtC, W2.AmtD,
           W2.CodeAyear, W2.CodeBYear, W2.CodeCYear, W2.CodeDYear,
           W2.IsStatutoryEmployee, W2.IsRetirementPlan, W2.IsThirdPartySickPay,
           W2.OtherLine1, W2.OtherAmtLine1, W2.OtherLine2, W2.OtherAmtLine2,
           W2.OtherLine3, W2.OtherAmtLine3, W2.StateCode1, W2.StateCode2,
           W2.StateId1, W2.StateId2,
           W2.AmtStateWages1, W2.AmtStateWages2, W2.AmtStateIncome1, W2.AmtStateIncome2,
           W2.AmtLocalWages1, W2.AmtLocalWages2, W2.AmtLocalIncome1, W2.AmtLocalIncome2,
           W2.LocalityName1, W2.LocalityName2, W2.IsVoid, W2.IsEFile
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
           IrsFormDataW2 AS W2 ON Recipient.Id = W2.RecipientId
        WHERE (W2.IsFinished = 1) 
        ORDER BY P_NAME, R_SSN, R_FNAME;"
    End Function


End Class
