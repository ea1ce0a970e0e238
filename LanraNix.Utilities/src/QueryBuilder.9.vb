' Builds SQL text for a SQLite database; every function only returns a string, and the caller owns
' the connection and runs it. Many strings hold several statements separated by semicolons, so the
' caller must run them through a command that executes each statement in the batch. The export
' helpers share the TempExportPayer table (dropped, recreated, read and trimmed by Id) and the
' CompIsSelfComp column of BusinessEntity (set per row or defaulted from null to 0). Each view
' builder drops and recreates one report view that walks recipient entity, Recipient, Filer and
' filer entity and keeps only finished form rows.
Partial Public Class QueryBuilder
    '154
    Public Shared Function UpdateBusinessEntityExport(ByRef id As Integer, ByRef isExport As Integer) As String
        ' Both arguments are Integers, so the concatenation inserts plain digits. For id = 12 and
        ' isExport = 1 the result is "Update BusinessEntity SET CompIsSelfComp = 1 WHERE Id = 12".
        ' The ByRef arguments are only read, never assigned. Rows whose flag was never set stay
        ' null until ResetBusinessEntityExport turns them into 0.
        Return "Update BusinessEntity SET CompIsSelfComp = " & isExport & " WHERE Id = " & id
    End Function
    '155
    Public Shared Function DeleteTempExportData(ByRef id As Integer) As String
        ' CreateExportPayer gives TempExportPayer no key on Id, so the same Id can occur more than
        ' once. Every row with a matching Id is removed, and an Id with no rows deletes nothing.
        Return "DELETE FROM TempExportPayer WHERE Id = " & id
    End Function
    '158
    Public Shared Function CreateFilingDeadlineTable() As String
        ' IF NOT EXISTS makes repeated calls harmless. If the table already exists it is kept
        ' exactly as it is, including its columns and rows, so a changed column list here has no
        ' effect on an existing database. Only the structure is created, and no deadline rows are
        ' inserted.
        Return "CREATE TABLE IF NOT EXISTS FilingDeadlines (
                Id               INTEGER      PRIMARY KEY AUTOINCREMENT NOT NULL,
                FormType         VARCHAR (20),
                RecipientCopy    VARCHAR (25),
                PaperFiling      VARCHAR (25),
                ElectronicFiling VARCHAR (25),
                SoftwareVersion  VARCHAR (25));"
    End Function
	'160
    Public Shared Function CreateTempW3() As String
        ' The DROP comes first, so each call throws away every TempW3 row from the previous use
        ' and starts with an empty table. The flag columns default to 0, which means an insert
        ' that leaves out a flag stores it as false. IsEfile has no default and is null when
        ' omitted. Under SQLite type affinity, the VARCHAR lengths are not enforced, and BOOLEAN,
        ' BIT and DECIMAL all take numeric affinity.
        Return "DROP TABLE IF EXISTS TempW3;
				CREATE TABLE TempW3 (
                Id                       INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
                FilerId                  INT,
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
                IsEfile                  BOOLEAN);"
    End Function
    '162
    Public Shared Function CreateTempEfileList() As String
        ' Unlike TempW3, this table is not dropped first, so rows from earlier runs survive and
        ' the caller must clear them. TIN is the only required column. With no key, duplicate TIN
        ' rows are accepted. SQLite does not enforce the CHAR lengths.
        Return "CREATE TABLE IF NOT EXISTS TempEfileList (
                TIN         CHAR (11) NOT NULL,
                FirstName   CHAR (20),
                LastName    CHAR (20),
                CompanyName CHAR (40),
                EntityName1 CHAR (40),
                EntityName2 CHAR (40),
                FormType    CHAR (20));"
    End Function
    '163
    Public Shared Function CheckExportTable() As String
        ' Returns one row per TempExportPayer row, so an empty result means the table exists but
        ' holds nothing. If the table has not been created, SQLite raises a no-such-table error
        ' instead of returning an empty result. This lets the outcome tell a missing table apart
        ' from an empty one.
        Return "Select Id from TempExportPayer;"
    End Function
    '164
    Public Shared Function DeleteExportPayer() As String
        ' IF EXISTS keeps this from failing when the table is already gone. Run it before
        ' CreateExportPayer to start with an empty table, because that create uses IF NOT EXISTS
        ' and otherwise keeps the old rows.
        Return "DROP TABLE IF EXISTS TempExportPayer;"
    End Function
    '165
    Public Shared Function CreateExportPayer() As String
        ' PId, Id and PFIN must be present on every insert. There is no primary key, so duplicate
        ' Id values are allowed, and DeleteTempExportData removes all of them together. The name
        ' columns may be null.
        Return "CREATE TABLE IF NOT EXISTS TempExportPayer (
                PId    INTEGER   NOT NULL,
                Id     INTEGER   NOT NULL,
                PFIN   CHAR (11) NOT NULL,
                PName  CHAR (40),
                RFIN   CHAR (11),
                RName1 CHAR (40),
                RName2 CHAR (40)
            );"
    End Function
    '166
    Public Shared Function ResetBusinessEntityExport() As String
        ' Only null flags are touched, so 0 or 1 values written by UpdateBusinessEntityExport are
        ' left alone. For example, rows holding null, 1 and 0 end up as 0, 1 and 0. Afterwards a
        ' test for CompIsSelfComp = 0 also matches rows that were previously null.
        Return "UPDATE BusinessEntity SET CompIsSelfComp = 0 WHERE CompIsSelfComp IS NULL;"
    End Function
    '175
    Public Shared Function UpdateFedIdList() As String
        ' Two separate deletes on exact string matches of EinPrefix. Running the batch again finds
        ' nothing to remove, so it can safely be repeated. Rows with any other prefix are
        ' untouched.
        Return "DELETE FROM lkupEinValidPrefix WHERE EinPrefix = '69';
                DELETE FROM lkupEinValidPrefix WHERE EinPrefix = '70';"
    End Function
    '1099-DIV TemplateRelation process
    Public Shared Function UpdateForm1099DivTemplateRelation() As String
        ' Everything sits between BEGIN TRANSACTION and COMMIT, so the delete and all inserts are
        ' committed together. Deleting the 1099-DIV rows first means reruns replace the mapping
        ' instead of duplicating it. Each of the 23 rows maps an ExcelName import column to a
        ' FormBoxName column of IrsFormData1099Div; for example, 'f1a' maps to AmtTotalDividends.
        ' These FormBoxName values match column names read by CreateView1099Div, so renaming a
        ' column there means changing its row here too.
        Return "BEGIN TRANSACTION;
				DELETE FROM TemplateRelation WHERE FormType = '1099-DIV';
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'raccountno', 'AccountNumber');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'rfatca', 'IsFATCA');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'r2notice', 'IsSecondTaxIdNoted');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f1a', 'AmtTotalDividends');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f1b', 'AmtQualifiedDividends');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f2a', 'AmtTotalCapital');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f2b', 'AmtSec1250Gain');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f2c', 'AmtSec1202Gain');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f2d', 'AmtCollectibles');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f3', 'AmtNonDividend');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f4', 'AmtFederalTax');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f5', 'AmtSection199A');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f6', 'AmtExpenses');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f7', 'AmtForeignTax');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f8', 'CountryPossession');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f9', 'AmtCashLiquidation');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f10', 'AmtNonCashLiquidation');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f11', 'AmtExemptInterest');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f12', 'AmtBondInterest');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f13a', 'State1');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f14a', 'StateIDNo1');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'f15a', 'StateTaxWithheld1');
                INSERT INTO TemplateRelation (FormDBName, FormType, ExcelName, FormBoxName) values ('IrsFormData1099Div', '1099-DIV', 'IsCorrectionForm', 'IsCorrected');
				COMMIT;"
    End Function
    '190 View
    Public Shared Function CreateView1098() As String
        ' The view is dropped and recreated, so each call replaces its whole definition. Because
        ' IrsFormData1098 is joined with INNER JOIN, a recipient gets one row per form record, and
        ' recipients without a 1098 record are left out. The zip columns join country code, a
        ' comma, two spaces and postal code, so 'US' and '12345' give 'US,  12345'. In SQLite, ||
        ' yields null if either part is null. ifnull turns missing dates into '' so readers always
        ' get a string.
        Return "Drop View viewForm1098PerRecipientPerFiler;
            CREATE VIEW viewForm1098PerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
               RecipientEntity.TaxId AS R_SSN,RecipientEntity.EntityName2 AS R_NAME2,
               RecipientEntity.PersNameFirst AS R_FNAME, t1098.IsFinished AS FINISHED,
               FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location,
               FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
               FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity,
               FilerEntity.AddressStateOrProvince AS FilerState,
               FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
               FilerEntity.Phone,
               RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID,
               RecipientEntity.AddressStreetLine1 AS RecAddress1,
               RecipientEntity.AddressStreetLine2 AS RecAddress2,
               RecipientEntity.AddressCity AS RecCity,
               RecipientEntity.AddressStateOrProvince AS RecState,
               RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
               RecipientEntity.PersNameMiddle AS R_MNAME,
               RecipientEntity.PersNameSuffix AS R_SUFFIX,
               t1098.ClientId AS ID_CLIENT, t1098.AccountNumber AS ACCT_NO,
               t1098.AmtMortgageInterest AS INTEREST, t1098.AmtOutstanding AS OutstandingMortgage,
               ifnull(t1098.OriginationDate, '') AS OriginationDate,
               t1098.AmtOverPaid AS OVERPAID, t1098.AmtInsurance AS INSURANCE,
               t1098.AmtPointPaid AS POINTPAID, t1098.IsSameAddress AS SameAddress,
               t1098.PropertyAddress1, t1098.PropertyAddress2, t1098.PropertyAddress3,
               t1098.PropertyDesc1 AS DESC1, t1098.PropertyDesc2 AS DESC2,
               t1098.PropertyDesc3 AS DESC3, t1098.PropertyDesc4 AS DESC4,
               t1098.NumberOfMortgage AS NUMBERMORTGAGE,
               t1098.Other1, t1098.Other2, ifnull(t1098.AcquisitionDate, '') AS AcquisitionDate, 
               t1098.IsVoid, t1098.IsCorrected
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
           IrsFormData1098 AS t1098 ON Recipient.Id = t1098.RecipientId
         WHERE (t1098.IsFinished = 1) 
         ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function
    '195  VIEW
    Public Shared Function CreateView1098Totals() As String
        ' This produces one row per filer with the finished 1098 amounts summed. The LEFT OUTER
        ' JOIN lets recipients without a form join with a null IsFinished. Grouping on IsFinished
        ' puts those rows in a separate group, which HAVING then drops, so COUNT(Filer.Id) equals
        ' the number of finished 1098 rows for that filer. A null NumberOfMortgage counts as 1, so
        ' finished rows holding 2, null and null give NumberMortgage = 4.
        Return "DROP VIEW IrsForm1098Totals;
            CREATE VIEW IrsForm1098Totals AS
            SELECT Filer.Id,
               FilerEntity.EntityName1 AS P_NAME,
               t1098.IsFinished AS FINISHED,
               FilerEntity.EntityName2 AS P_NAME2,
               FilerEntity.CompOfficeCode AS Location,
               FilerEntity.TaxId AS FEDERALID,
               SUM(t1098.AmtMortgageInterest) AS INTEREST,
               SUM(t1098.AmtOutstanding) AS OutstandingMortgage,
               SUM(t1098.AmtOverPaid) AS OVERPAID,
               SUM(t1098.AmtInsurance) AS INSURANCE,
               SUM(t1098.AmtPointPaid) AS POINTPAID,
               SUM(IfNull(t1098.NumberOfMortgage, 1)) AS NumberMortgage,
               COUNT(Filer.Id) AS CountOfCOMPFEDID
            FROM Filer
               INNER JOIN
               Recipient ON Filer.Id = Recipient.FilerId
               INNER JOIN
               BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
               LEFT OUTER JOIN
               IrsFormData1098 AS t1098 ON Recipient.Id = t1098.RecipientId
            GROUP BY FilerEntity.EntityName1,
                  FilerEntity.EntityName2,
                  FilerEntity.CompOfficeCode,
                  FilerEntity.TaxId,
                  t1098.IsFinished,
                  Filer.Id
            HAVING (t1098.IsFinished = 1);"
    End Function
    '200  VIEW
    Public Shared Function CreateView1098T() As String
        ' This has the same join chain, finished-only filter, zip format and ordering as the 1098
        ' view, but reads IrsFormData1098t. IsSolicitedTIN is exposed under the alias IsValidSsn,
        ' so readers of the view must use that name. Recipients without a 1098-T row do not
        ' appear, because the form table is inner joined.
        Return "Drop View viewForm1098tPerRecipientPerFiler;
            CREATE VIEW viewForm1098tPerRecipientPerFiler AS
           SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME, 
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX, 
            RecipientEntity.EntityName2 AS R_NAME2, Recipient.Id AS PERSID,
           RecipientEntity.TaxId AS R_SSN, t1098t.IsFinished AS FINISHED,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           t1098t.ClientId AS ID_CLIENT, t1098t.AccountNumber AS ACCT_NO,
           t1098t.IsSolicitedTIN AS IsValidSsn, t1098t.ServiceProvider,
           t1098t.AmtTuition AS Tuition, t1098t.AmtRelatedExpenses AS RelatedExpenses,
           t1098t.IsReportMethod, t1098t.AmtAdjustments AS Adjusted,
           t1098t.AmtGrants AS Grants, t1098t.AmtAdjustPriorYear,
           t1098t.IsAcademicPeriod, t1098t.IsHalfTime, t1098t.IsGraduate,
           t1098t.AmtRefund, t1098t.IsVoid, t1098t.IsCorrected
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
           IrsFormData1098t AS t1098t ON Recipient.Id = t1098t.RecipientId
     WHERE (t1098t.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function
    '205   VIEW
    Public Shared Function CreateView1099B() As String
        ' This follows the pattern of the other per-recipient views, with one row per finished
        ' IrsFormData1099b record, so a recipient with several sales gets several rows. Many
        ' columns are renamed to short aliases (for example AmtProceeds becomes Proceeds and
        ' StateTaxWithheld1 becomes StateTax1), and readers must use the alias names. DateAcquired
        ' and DateSold become '' when null.
        Return "Drop View viewForm1099bPerRecipientPerFiler;
            CREATE VIEW viewForm1099bPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.TaxId AS R_SSN, b99.IsFinished AS FINISHED,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           b99.ClientId AS ID_CLIENT, b99.AccountNumber AS ACCT_NO,
           b99.IsFATCA AS FATCA, b99.IsSecondTaxIdNoted AS TIN_2,
           b99.CUSIP, b99.FORM8949Code,
           b99.FORM8949CodeDescription, b99.PropertyDescription,
           ifnull(b99.DateAcquired, '') AS DateAcquired, ifnull(b99.DateSold, '') AS DateSold,
           b99.AmtProceeds AS Proceeds, b99.AmtCost AS Costs,
           b99.AmtMarketDiscount AS Market, b99.AmtWashSales AS WashSales,
           b99.IsShortTerm AS ShortTerm, b99.IsLongTerm AS LongTerm,
           b99.IsOrdinary AS Ordinary, b99.IsIrsReported AS IrsReported,
           b99.AmtFederalTax AS FedTax, b99.IsNoncovered AS Noncovered,
           b99.IsGrossProceeds AS GrossProceeds, b99.IsNetProceeds AS NetProceeds,
           b99.IsLossNotAllowed AS LossNotAllowed, b99.AmtCurrentClosedContract AS CurrentClosedContract,
           b99.AmtPriorOpenContract AS PriorOpenContract, b99.AmtCurrentOpenContract AS CurrentOpenContract,
           b99.AmtAggregateProfit AS AggregateProfit, b99.IsCollectibles AS Collectibles, b99.IsQOF AS QOF, 
           b99.AmtBartering AS Bartering,
           b99.State1, b99.State2, b99.StateIdNo1, b99.StateIdNo2,
           b99.StateTaxWithheld1 AS StateTax1, b99.StateTaxWithheld2 AS StateTax2,
           b99.IsVoid, b99.IsCorrected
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
           IrsFormData1099b AS b99 ON Recipient.Id = b99.RecipientId
     WHERE (b99.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function
    '210   VIEW
    Public Shared Function CreateView1099C() As String
        ' This gives one row per finished IrsFormData1099c record for each recipient and filer
        ' pair, ordered by filer name and then recipient tax id and names. EventDate is returned
        ' as '' when null, and AmtFairMarket is exposed as Market. The Drop View runs first, so
        ' the statement replaces any earlier definition of the view.
        Return "Drop View viewForm1099cPerRecipientPerFiler;
            CREATE VIEW viewForm1099cPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME,
           c99.IsFinished AS FINISHED,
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
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           c99.ClientId AS ID_CLIENT, c99.AccountNumber AS ACCT_NO,
           ifnull(c99.EventDate, '') AS EventDate, c99.AmtDebt,
           c99.AmtInterest AS Interest, c99.Description1, c99.Description2, c99.IsLiable, c99.EventCode,
           c99.AmtFairMarket AS Market, c99.IsVoid, c99.IsCorrected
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
           IrsFormData1099c AS c99 ON Recipient.Id = c99.RecipientId
     WHERE (c99.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function
    '215  VIEW
    Public Shared Function CreateView1099Div() As String
        ' The amount columns keep their table names instead of aliases, which matches the
        ' FormBoxName values inserted by UpdateForm1099DivTemplateRelation. Imported fields and
        ' the view therefore refer to the same columns. The second-state columns (State2,
        ' StateIDNo2, StateTaxWithheld2) are read here as well, and only rows with IsFinished = 1
        ' are included.
        Return "Drop View viewForm1099divPerRecipientPerFiler;
            CREATE VIEW viewForm1099divPerRecipientPerFiler AS
           SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME,
           d99.IsFinished AS FINISHED,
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
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           d99.ClientId AS ID_CLIENT, d99.AccountNumber AS ACCT_NO,
           d99.IsFATCA AS FATCA, d99.IsSecondTaxIdNoted AS TIN_2,
           d99.AmtTotalDividends, d99.AmtQualifiedDividends,
           d99.AmtTotalCapital, d99.AmtSec1250Gain, d99.AmtSec1202Gain, d99.AmtCollectibles,
           d99.AmtNonDividend, d99.AmtFederalTax, d99.AmtSection199A, d99.AmtExpenses,
           d99.AmtForeignTax, d99.CountryPossession,
           d99.AmtCashLiquidation, d99.AmtNonCashLiquidation,
           d99.AmtExemptInterest, d99.AmtBondInterest,
           d99.State1, d99.State2, d99.StateIDNo1, d99.StateIDNo2,
           d99.StateTaxWithheld1, d99.StateTaxWithheld2, d99.IsVoid, d99.IsCorrected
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
           IrsFormData1099Div AS d99 ON Recipient.Id = d99.RecipientId
     WHERE (d99.IsFinished = 1) 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

End Class
