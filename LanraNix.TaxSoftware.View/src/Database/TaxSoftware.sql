-- The program's database as an older release shipped it: the tables the code reads and writes, before
-- QueryBuilder's update scripts. At the first start Setting has no TitleVersion, so DbUpdateVm runs those scripts:
-- they add the later columns and tables and replace the placeholder views at the end of this file.
-- Types: BIT/BOOLEAN -> System.Data.SQLite maps to Boolean (MenuBuilder compares IsUsed.ToString with "True");
-- DECIMAL(13,2) amounts; DATE dates; NCHAR/VARCHAR text (SQLite does not enforce lengths).
-- ===== core entities (assumed, never created by QueryBuilder) =====
CREATE TABLE BusinessEntity (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  TaxId VARCHAR(100) COLLATE NOCASE,            -- stored encrypted (ReportContainer decrypts R_SSN/FEDERALID/TaxId)
  IsTaxIdSsn BIT,                               -- read by View DtTax (not by QueryBuilder)
  EntityName1 VARCHAR(80) COLLATE NOCASE, EntityName2 VARCHAR(80) COLLATE NOCASE,
  PersNameFirst VARCHAR(40) COLLATE NOCASE, PersNameMiddle VARCHAR(40) COLLATE NOCASE,
  PersNameLast VARCHAR(40) COLLATE NOCASE, PersNameSuffix VARCHAR(10) COLLATE NOCASE,
  AddressStreetLine1 VARCHAR(80) COLLATE NOCASE, AddressStreetLine2 VARCHAR(80) COLLATE NOCASE,
  AddressCity VARCHAR(40) COLLATE NOCASE, AddressStateOrProvince VARCHAR(25) COLLATE NOCASE,
  AddressCountryCode NCHAR(2) COLLATE NOCASE, AddressPostalCode VARCHAR(15) COLLATE NOCASE,
  Phone VARCHAR(30), Fax VARCHAR(30), EMail VARCHAR(80) COLLATE NOCASE,
  ControlId VARCHAR(20) COLLATE NOCASE,
  CompOfficeCode VARCHAR(10) COLLATE NOCASE, CompContactName VARCHAR(60) COLLATE NOCASE,
  CompContactEmail VARCHAR(80) COLLATE NOCASE,
  CompKindOfPayer VARCHAR(30) COLLATE NOCASE,   -- KindOfPayerEnum description text
  CompKindOfEmployer VARCHAR(30) COLLATE NOCASE,-- KindOfEmployerEnum description text
  CompIsSelfComp INT                            -- reused as the 'exported' flag (0/1/NULL)
);
CREATE TABLE Filer (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  FilerEntityId INTEGER NOT NULL REFERENCES BusinessEntity (Id)
);
CREATE TABLE Recipient (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  FilerId INTEGER NOT NULL REFERENCES Filer (Id),
  RecipientEntityId INTEGER NOT NULL REFERENCES BusinessEntity (Id)
);
-- ===== lookup / settings (assumed) =====
CREATE TABLE lkupCountry (Id INTEGER PRIMARY KEY AUTOINCREMENT, Code NCHAR(2) COLLATE NOCASE, Name VARCHAR(60) COLLATE NOCASE, IsDelete NCHAR(1));
CREATE TABLE lkupStateOrProvince (Id INTEGER PRIMARY KEY AUTOINCREMENT, StateOrProvinceCode NCHAR(2) COLLATE NOCASE, Name VARCHAR(40) COLLATE NOCASE);
CREATE TABLE lkupEinValidPrefix (Id INTEGER PRIMARY KEY AUTOINCREMENT, EinPrefix NCHAR(2));
CREATE TABLE TemplateRelation (Id INTEGER PRIMARY KEY AUTOINCREMENT, FormDBName VARCHAR(40), FormType VARCHAR(20), ExcelName VARCHAR(40), FormBoxName VARCHAR(60));
CREATE TABLE SoftwareProductKey (
  Id INTEGER PRIMARY KEY NOT NULL,
  CodeNumber VARCHAR(14) COLLATE NOCASE,        -- '5290 2730 CC19' = Preparer.ProductKey format
  PartnerName VARCHAR(50) COLLATE NOCASE, PartnerSite VARCHAR(200) COLLATE NOCASE,
  SoftwareTitle VARCHAR(10) COLLATE NOCASE      -- 'TFP' | 'ACA' | 'LSL'
);
CREATE TABLE Setting (                          -- rebuilt by CreateTitleVersionInSetting
  Id INTEGER PRIMARY KEY NOT NULL, SoftwareId INT, SoftwareTitle VARCHAR(50) COLLATE NOCASE,
  PriorVersion_DirectoryName VARCHAR(300) COLLATE NOCASE,
  Status VARCHAR(20) COLLATE NOCASE);
CREATE TABLE Preparer (                         -- rebuilt by CreateOptionToEfilePreparer
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, PreparerEntityId INT,
  ProductKey VARCHAR(14) NOT NULL COLLATE NOCASE, SoftwareTitle VARCHAR(50) COLLATE NOCASE, ProductName VARCHAR(4) COLLATE NOCASE,
  PreparerFirstName VARCHAR(50), PreparerLastName VARCHAR(50), PreparerName2 VARCHAR(50),
  PreparerAddress1 VARCHAR(50), PreparerAddress2 VARCHAR(50), PreparerCity VARCHAR(50), PreparerState VARCHAR(2),
  PreparerZipCode VARCHAR(10), PreparerPhone VARCHAR(15), PreparerPhoneExt VARCHAR(10), PreparerFax VARCHAR(15),
  PreparerEmail VARCHAR(50) COLLATE NOCASE, UserId VARCHAR(40) COLLATE NOCASE, PartnerWebsite VARCHAR(200) COLLATE NOCASE,
  IsAccountCreated BIT, hasTutorials BIT, IsEfileGuide BIT, IsTestPrint BIT, showEFileMessage BIT, isCorrectMessage BIT,
  IsEfilePromoted BIT, IsRegistered BIT, InstallGuid VARCHAR(50) COLLATE NOCASE, IsUsed BIT,
  ErrorLink VARCHAR(200) COLLATE NOCASE, IsEfilePopUp BIT);
CREATE TABLE StateCode (                        -- per-filer state ID numbers; recreated empty by CreateNewStateIdTable
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, StateCode NCHAR(2) COLLATE NOCASE, StateID NCHAR(20) COLLATE NOCASE,
  FilerID INT);



-- ===== per-form tables (assumed unless noted) =====

CREATE TABLE IrsFormData1098 (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  AmtMortgageInterest DECIMAL(13,2), AmtOutstanding DECIMAL(13,2), OriginationDate DATE, AmtOverPaid DECIMAL(13,2),
  AmtInsurance DECIMAL(13,2), AmtPointPaid DECIMAL(13,2), IsSameAddress BIT, PropertyAddress1 NCHAR(40), PropertyAddress2 NCHAR(40),
  PropertyAddress3 NCHAR(40), PropertyDesc1 NCHAR(40), PropertyDesc2 NCHAR(40), PropertyDesc3 NCHAR(40), PropertyDesc4 NCHAR(40),
  NumberOfMortgage INT, Other1 NCHAR(40), Other2 NCHAR(40),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1098E (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  AmtLoanInterest DECIMAL(13,2), IsLoanOrigination BIT,
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1098T (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  IsSolicitedTIN BIT, ServiceProvider NCHAR(20), AmtTuition DECIMAL(13,2), AmtRelatedExpenses DECIMAL(13,2), IsReportMethod BIT,
  AmtAdjustments DECIMAL(13,2), AmtGrants DECIMAL(13,2), AmtAdjustPriorYear DECIMAL(13,2), IsAcademicPeriod BIT, IsHalfTime BIT,
  IsGraduate BIT, AmtRefund DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099A (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  AcquisitionDate DATE, AmtPrincipal DECIMAL(13,2), AmtFairMarket DECIMAL(13,2), IsLiable BIT,
  Description1 NCHAR(40), Description2 NCHAR(40),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099b (                -- rebuilt by CreateTable1099B
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE, CUSIP NCHAR(20) COLLATE NOCASE,
  IsFATCA BIT NOT NULL DEFAULT 0, IsSecondTaxIdNoted BIT NOT NULL DEFAULT 0, FORM8949Code NCHAR(1), FORM8949CodeDescription NCHAR(370),
  PropertyDescription NCHAR(40), DateAcquired DATE, DateSold DATE, AmtProceeds DECIMAL(13,2), AmtCost DECIMAL(13,2),
  AmtMarketDiscount DECIMAL(13,2), AmtWashSales DECIMAL(13,2), IsShortTerm BIT NOT NULL DEFAULT 0, IsLongTerm BIT NOT NULL DEFAULT 0,
  IsOrdinary BIT NOT NULL DEFAULT 0, IsIrsReported BIT NOT NULL DEFAULT 0, AmtFederalTax DECIMAL(13,2), IsNoncovered BIT NOT NULL DEFAULT 0,
  IsGrossProceeds BIT NOT NULL DEFAULT 0, IsNetProceeds BIT NOT NULL DEFAULT 0, IsLossNotAllowed BIT NOT NULL DEFAULT 0,
  AmtCurrentClosedContract DECIMAL(13,2), AmtPriorOpenContract DECIMAL(13,2), AmtCurrentOpenContract DECIMAL(13,2),
  AmtAggregateProfit DECIMAL(13,2), IsCollectibles BIT NOT NULL DEFAULT 0,
  AmtBartering DECIMAL(13,2), State1 NCHAR(2), State2 NCHAR(2), StateIdNo1 NCHAR(20), StateIdNo2 NCHAR(20),
  StateTaxWithheld1 DECIMAL(13,2), StateTaxWithheld2 DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099C (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  EventDate DATE, AmtDebt DECIMAL(13,2), AmtInterest DECIMAL(13,2), Description1 NCHAR(40), Description2 NCHAR(40),
  IsLiable BIT, EventCode NCHAR(1), AmtFairMarket DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099CAP (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  SaleDate DATE, AmtAggregate DECIMAL(13,2), NumberOfShares INT, StockClasses NCHAR(40),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099Div (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  IsFATCA BIT, IsSecondTaxIdNoted BIT, AmtTotalDividends DECIMAL(13,2), AmtQualifiedDividends DECIMAL(13,2), AmtTotalCapital DECIMAL(13,2),
  AmtSec1250Gain DECIMAL(13,2), AmtSec1202Gain DECIMAL(13,2), AmtCollectibles DECIMAL(13,2), AmtNonDividend DECIMAL(13,2),
  AmtFederalTax DECIMAL(13,2), AmtSection199A DECIMAL(13,2), AmtExpenses DECIMAL(13,2), AmtForeignTax DECIMAL(13,2),
  CountryPossession NCHAR(40), AmtCashLiquidation DECIMAL(13,2), AmtNonCashLiquidation DECIMAL(13,2),
  AmtExemptInterest DECIMAL(13,2), AmtBondInterest DECIMAL(13,2),
  State1 NCHAR(2), State2 NCHAR(2), StateIdNo1 NCHAR(20), StateIdNo2 NCHAR(20), StateTaxWithheld1 DECIMAL(13,2), StateTaxWithheld2 DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099G (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  AmtUnemployment DECIMAL(13,2), AmtStateRefunds DECIMAL(13,2), Box2TaxYear INT, AmtFederalTax DECIMAL(13,2), AmtRTAA DECIMAL(13,2),
  AmtGrants DECIMAL(13,2), AmtAgriculture DECIMAL(13,2), IsTradeIncome BIT,
  AmtMarketGain DECIMAL(13,2),
  State1 NCHAR(2), State2 NCHAR(2), StateIdNo1 NCHAR(20), StateIdNo2 NCHAR(20), StateTaxWithheld1 DECIMAL(13,2), StateTaxWithheld2 DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099Int (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  IsFATCA BIT, IsSecondTaxIdNoted BIT, PayerRTN NCHAR(9), InterestIncome DECIMAL(13,2), EarlyWithdrawal DECIMAL(13,2),
  USSavingsAndTreas DECIMAL(13,2), FederalIncome DECIMAL(13,2), Investment DECIMAL(13,2), ForeignTax DECIMAL(13,2),
  ForeignOrUSpossession NCHAR(40), TaxExempt DECIMAL(13,2), SpecifiedPrivate DECIMAL(13,2), MarketDiscount DECIMAL(13,2),
  BondPremium DECIMAL(13,2), BondPremiumOnTreasury DECIMAL(13,2), BondPremiumOnTaxExempt DECIMAL(13,2), TaxExemptAndCUSIPNo NCHAR(20),
  State1 NCHAR(2), State2 NCHAR(2), StateIdNo1 NCHAR(20), StateIdNo2 NCHAR(20), StateTaxWithheld1 DECIMAL(13,2), StateTaxWithheld2 DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099Ltc (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  IsQualifiedContract BIT, AmtGrossBenefits DECIMAL(13,2), AmtDeathBenefits DECIMAL(13,2), IsPerDiem BIT, IsReimbursed BIT,
  InsuredTaxId VARCHAR(100), InsuredName1 NCHAR(40), InsuredName2 NCHAR(40), InsuredAddress1 NCHAR(40),
  InsuredCity NCHAR(40),                        -- probed by Check1099Ltctable; no adding script in QueryBuilder
  InsuredState NCHAR(2), InsuredZip NCHAR(10), IsChronically BIT, IsTerminally BIT, DateCertified DATE,
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099Misc (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  IsFATCA BIT, IsSecondTaxIdNoted BIT, AmtRent DECIMAL(13,2), AmtRoyalties DECIMAL(13,2), AmtOtherIncome DECIMAL(13,2),
  AmtFederalIncomeTaxWithheld DECIMAL(13,2), AmtFishingBoatProceeds DECIMAL(13,2), AmtMedicalPayments DECIMAL(13,2),
  AmtNonEeCompensation DECIMAL(13,2),           -- also spelled AmtNONEeCompensatiON (same to SQLite)
  AmtSubstitutePayInLieuDivOrInt DECIMAL(13,2), IsSoldResaleProducts5000Plus BIT, AmtCropInsuranceProceeds DECIMAL(13,2),
  AmtExcessGoldParachutePmt DECIMAL(13,2), AmtGrossProceedsPaidAttorney DECIMAL(13,2), AmtSection409ADeferrals DECIMAL(13,2),
  AmtSection409AIncome DECIMAL(13,2), StateCode01 NCHAR(2), StateCode02 NCHAR(2),
  PayerStateCode01 NCHAR(20), PayerStateCode02 NCHAR(20),   -- state ID numbers, despite the name
  AmtTaxWithheldState01 DECIMAL(13,2), AmtTaxWithheldState02 DECIMAL(13,2), AmtIncomeState01 DECIMAL(13,2), AmtIncomeState02 DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099OID (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  AmtOriginalIssue DECIMAL(13,2), AmtPeriodicInterest DECIMAL(13,2), AmtMaketDiscount DECIMAL(13,2), AmtAcquisition DECIMAL(13,2),
  AmtFederalTax DECIMAL(13,2), AmtUsTreasury DECIMAL(13,2),
  AmtEarlyWithdrawal DECIMAL(13,2), Description NCHAR(40), AmtInvestment DECIMAL(13,2), AmtBondPremium DECIMAL(13,2),
  AmtTaxExemptOid DECIMAL(13,2), IsFATCA BIT, IsSecondTaxIdNoted BIT,
  State1 NCHAR(2), State2 NCHAR(2), StateIdNo1 NCHAR(20), StateIdNo2 NCHAR(20), StateTaxWithheld1 DECIMAL(13,2), StateTaxWithheld2 DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099Patr (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  IsSecondTaxIdNoticed BIT,                     -- 'Noticed' here, 'Noted' in every other form table
  AmtPatronage DECIMAL(13,2), AmtNonPatronage DECIMAL(13,2), AmtPerUnit DECIMAL(13,2), AmtFederalTax DECIMAL(13,2),
  AmtRedemption DECIMAL(13,2), AmtDomestic DECIMAL(13,2),
  AmtQualifiedPayment DECIMAL(13,2),           -- also added by CreateTable1099Patr to an older database
  AmtInvestment DECIMAL(13,2), AmtWorkCredit DECIMAL(13,2), AmtAdjustment DECIMAL(13,2), AmtOtherCredits DECIMAL(13,2),
  OtherCredits NCHAR(40),                       -- description text of the other-credits box
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099Q (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  AmtGrossDistribution DECIMAL(13,2), AmtEarnings DECIMAL(13,2), AmtBasis DECIMAL(13,2), IsTrusteeTransfer BIT,
  IsPrivateProgram BIT, IsStateProgram BIT, IsCoverdellEsa BIT, IsNotBeneficiary BIT,
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099R (                -- rebuilt (same columns) by CreateTable1099R
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE, IsFATCA BIT NOT NULL DEFAULT 0,
  PaymentDate DATE, AmtGrossDistribution DECIMAL(13,2), AmtTaxable DECIMAL(13,2), IsNotDetermined BIT NOT NULL DEFAULT 0,
  IsTotalDistribution BIT NOT NULL DEFAULT 0, AmtCapitalGain DECIMAL(13,2), AmtFederalTax DECIMAL(13,2), AmtInsurance DECIMAL(13,2),
  AmtSecurities DECIMAL(13,2), DistributionCode NCHAR(2), IsIRASEPSIMPLE BIT NOT NULL DEFAULT 0, AmtOther DECIMAL(13,2), PercentOther INT,
  YourPercentage INT, AmtTotalContribution DECIMAL(13,2), AmtToIRR DECIMAL(13,2), FirstYearOfRoth INT,
  StateTaxWithheld1 DECIMAL(13,2), StateTaxWithheld2 DECIMAL(13,2), State1 NCHAR(2), State2 NCHAR(2), StateIdNo1 NCHAR(20), StateIdNo2 NCHAR(20),
  StateDistribution1 DECIMAL(13,2), StateDistribution2 DECIMAL(13,2), LocalTaxWithheld1 DECIMAL(13,2), LocalTaxWithheld2 DECIMAL(13,2),
  Local1 NCHAR(15), Local2 NCHAR(15), LocalDistribution1 DECIMAL(13,2), LocalDistribution2 DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099S (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  ClosingDate DATE, AmtGrossProceeds DECIMAL(13,2), Description1 NCHAR(40), Description2 NCHAR(40), Description3 NCHAR(40),
  IsServices BIT, IsForeigner BIT, AmtRealEstateTax DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1099SA (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  AmtGrossDistribution DECIMAL(13,2), AmtEarnings DECIMAL(13,2), DistributionCode NCHAR(1), AmtFairMarket DECIMAL(13,2),
  IsHsa BIT, IsArcherMsa BIT, IsMaMsa BIT,
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData3921 (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  GrantDate DATE, ExerciseDate DATE, AmtExercisePrice DECIMAL(13,2), AmtFairMarket DECIMAL(13,2), NumberOfShares INT,
  OtherCorporation NCHAR(80),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData3922 (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  GrantDate DATE, ExerciseDate DATE, AmtFMVGrant DECIMAL(13,2), AmtFMVExercise DECIMAL(13,2), AmtExercisePrice DECIMAL(13,2),
  NumberOfShares INT, TransferDate DATE, AmtExercisePriceGrant DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData5498 (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  AmtIraContributions DECIMAL(13,2), AmtRollover DECIMAL(13,2), AmtRothIraConversion DECIMAL(13,2), AmtRecharacterized DECIMAL(13,2),
  AmtFairMarket DECIMAL(13,2), AmtSEP DECIMAL(13,2), AmtSIMPLE DECIMAL(13,2), AmtRothIRA DECIMAL(13,2), AmtRMD DECIMAL(13,2),
  AmtPostponed DECIMAL(13,2), AmtRepayments DECIMAL(13,2),
  AmtLifeInsurance DECIMAL(13,2), IsIRA BIT NOT NULL DEFAULT 0, IsSEP BIT NOT NULL DEFAULT 0, IsSIMPLE BIT NOT NULL DEFAULT 0,
  IsRothIRA BIT NOT NULL DEFAULT 0, IsRMD BIT NOT NULL DEFAULT 0, DateRMD DATE, YearPostponed INT, CodePostponed NCHAR(20),
  CodeRepayments NCHAR(1), AmtAssetFairMarket DECIMAL(13,2), CodeAsset NCHAR(2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData5498ESA (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  AmtESA DECIMAL(13,2), AmtRollover DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData5498SA (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  AmtMsaContributions DECIMAL(13,2), AmtTotalContributions DECIMAL(13,2), AmtNextYearContributions DECIMAL(13,2),
  AmtRollover DECIMAL(13,2), AmtFairMarket DECIMAL(13,2), IsHsa BIT, IsArcherMsa BIT, IsMaMsa BIT,
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormDataW2G (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL,
  RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, AccountNumber NCHAR(20) COLLATE NOCASE,
  AmtReportWinnings DECIMAL(13,2), DateWon DATE, WagerType NCHAR(2), AmtFederalTax DECIMAL(13,2), TransactionName NCHAR(20),
  RaceName NCHAR(40), AmtWagerWinnings DECIMAL(13,2), CashierNumber NCHAR(10), WindowNumber NCHAR(10), FirstId NCHAR(20), SecondId NCHAR(20),
  StateName NCHAR(2),                           -- the state CODE (matched to StateCode.StateCode)
  StateId NCHAR(20),                            -- View IrsFormW2GUc.3.vb:113 reads it as StateId1
  StateWinnings DECIMAL(13,2), StateTaxWithheld DECIMAL(13,2), LocalWinnings DECIMAL(13,2), LocalTaxWithheld DECIMAL(13,2), LocalName NCHAR(20),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormDataW2 (                   -- no IsCorrected: every W-2 query avoids it
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IrsForm1096Id INT, RecipientIrsFormDataId INT, ControlNo VARCHAR(20) COLLATE NOCASE,
  AmtWages DECIMAL(13,2), AmtFedIncomeTWH DECIMAL(13,2), AmtSSWages DECIMAL(13,2), AmtSSTWH DECIMAL(13,2),
  AmtMedicareWagesTips DECIMAL(13,2), AmtMedicareTWH DECIMAL(13,2), AmtSSTips DECIMAL(13,2), AmtAllocatedTips DECIMAL(13,2),
  AmtDependentCareBenefits DECIMAL(13,2), AmtNonqualifiedPlans DECIMAL(13,2), VerificationCode VARCHAR(20),
  CodeA VARCHAR(2), CodeB VARCHAR(2), CodeC VARCHAR(2), CodeD VARCHAR(2),   -- W2Box12CodesEnum description ('D','AA',...)
  AmtA DECIMAL(13,2), AmtB DECIMAL(13,2), AmtC DECIMAL(13,2), AmtD DECIMAL(13,2),
  CodeAyear INT, CodeBYear INT, CodeCYear INT, CodeDYear INT,
  IsStatutoryEmployee BIT, IsRetirementPlan BIT, IsThirdPartySickPay BIT,
  OtherLine1 VARCHAR(20), OtherAmtLine1 DECIMAL(13,2), OtherLine2 VARCHAR(20), OtherAmtLine2 DECIMAL(13,2), OtherLine3 VARCHAR(20), OtherAmtLine3 DECIMAL(13,2),
  StateCode1 NCHAR(2), StateCode2 NCHAR(2), StateId1 NCHAR(20), StateId2 NCHAR(20),
  AmtStateWages1 DECIMAL(13,2), AmtStateWages2 DECIMAL(13,2), AmtStateIncome1 DECIMAL(13,2), AmtStateIncome2 DECIMAL(13,2),
  AmtLocalWages1 DECIMAL(13,2), AmtLocalWages2 DECIMAL(13,2), AmtLocalIncome1 DECIMAL(13,2), AmtLocalIncome2 DECIMAL(13,2),
  LocalityName1 VARCHAR(20), LocalityName2 VARCHAR(20),
  IsVoid BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0, ClientId NCHAR(2) COLLATE NOCASE,
  IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormDataW2c (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  YearCorrected VARCHAR(4),                     -- box c; boxes d-i are the recipient's and the payer's
  IsCorrectedSsnName BIT, PreviousSSN VARCHAR(100), PreviousName VARCHAR(80) COLLATE NOCASE,
  AmtWagesReported DECIMAL(13,2), AmtFedIncomeTWHReported DECIMAL(13,2), AmtSSWagesReported DECIMAL(13,2), AmtSSTWHReported DECIMAL(13,2),
  AmtMedicareWagesTipsReported DECIMAL(13,2), AmtMedicareTWHReported DECIMAL(13,2), AmtSSTipsReported DECIMAL(13,2),
  AmtAllocatedTipsReported DECIMAL(13,2), AmtDependentCareBenefitsReported DECIMAL(13,2), AmtNonqualifiedPlansReported DECIMAL(13,2),
  AmtAReported DECIMAL(13,2), AmtBReported DECIMAL(13,2), AmtCReported DECIMAL(13,2), AmtDReported DECIMAL(13,2),
  OtherAmtLine1Reported DECIMAL(13,2), OtherAmtLine2Reported DECIMAL(13,2), OtherAmtLine3Reported DECIMAL(13,2), CodeAReported VARCHAR(20),
  CodeBReported VARCHAR(20), CodeCReported VARCHAR(20), CodeDReported VARCHAR(20), OtherLine1Reported VARCHAR(20), OtherLine2Reported VARCHAR(20),
  OtherLine3Reported VARCHAR(20), LocalityName1Reported VARCHAR(20), LocalityName2Reported VARCHAR(20), IsStatutoryEmployeeReported BIT,
  IsRetirementPlanReported BIT, IsThirdPartySickPayReported BIT, AmtWagesCorrect DECIMAL(13,2), AmtFedIncomeTWHCorrect DECIMAL(13,2),
  AmtSSWagesCorrect DECIMAL(13,2), AmtSSTWHCorrect DECIMAL(13,2), AmtMedicareWagesTipsCorrect DECIMAL(13,2), AmtMedicareTWHCorrect DECIMAL(13,2),
  AmtSSTipsCorrect DECIMAL(13,2), AmtAllocatedTipsCorrect DECIMAL(13,2), AmtDependentCareBenefitsCorrect DECIMAL(13,2),
  AmtNonqualifiedPlansCorrect DECIMAL(13,2), AmtACorrect DECIMAL(13,2), AmtBCorrect DECIMAL(13,2), AmtCCorrect DECIMAL(13,2),
  AmtDCorrect DECIMAL(13,2), OtherAmtLine1Correct DECIMAL(13,2), OtherAmtLine2Correct DECIMAL(13,2), OtherAmtLine3Correct DECIMAL(13,2),
  CodeACorrect VARCHAR(20), CodeBCorrect VARCHAR(20), CodeCCorrect VARCHAR(20), CodeDCorrect VARCHAR(20), OtherLine1Correct VARCHAR(20),
  OtherLine2Correct VARCHAR(20), OtherLine3Correct VARCHAR(20), LocalityName1Correct VARCHAR(20), LocalityName2Correct VARCHAR(20),
  IsStatutoryEmployeeCorrect BIT, IsRetirementPlanCorrect BIT, IsThirdPartySickPayCorrect BIT,
  StateCode1Reported NCHAR(2), StateId1Reported NCHAR(20), AmtStateWages1Reported DECIMAL(13,2), AmtStateTax1Reported DECIMAL(13,2), AmtLocalWages1Reported DECIMAL(13,2), AmtLocalTax1Reported DECIMAL(13,2),
  StateCode1Correct NCHAR(2), StateId1Correct NCHAR(20), AmtStateWages1Correct DECIMAL(13,2), AmtStateTax1Correct DECIMAL(13,2), AmtLocalWages1Correct DECIMAL(13,2), AmtLocalTax1Correct DECIMAL(13,2),
  StateCode2Reported NCHAR(2), StateId2Reported NCHAR(20), AmtStateWages2Reported DECIMAL(13,2), AmtStateTax2Reported DECIMAL(13,2), AmtLocalWages2Reported DECIMAL(13,2), AmtLocalTax2Reported DECIMAL(13,2),
  StateCode2Correct NCHAR(2), StateId2Correct NCHAR(20), AmtStateWages2Correct DECIMAL(13,2), AmtStateTax2Correct DECIMAL(13,2), AmtLocalWages2Correct DECIMAL(13,2), AmtLocalTax2Correct DECIMAL(13,2),
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormDataW3 (                   -- rebuilt (same columns) by CreateTableW3
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, FilerId INTEGER REFERENCES Filer (Id), ControlNo VARCHAR(11) COLLATE NOCASE,
  is941 BOOLEAN DEFAULT (0), isMilitary BOOLEAN DEFAULT (0), is943 BOOLEAN DEFAULT (0), is944 BOOLEAN DEFAULT (0), isCT1 BOOLEAN DEFAULT (0),
  isHousehold BOOLEAN DEFAULT (0), isMedicare BOOLEAN DEFAULT (0), isNoneApply BOOLEAN DEFAULT (0), is501c BOOLEAN DEFAULT (0),
  isNon501c BOOLEAN DEFAULT (0), isStateLocal BOOLEAN DEFAULT (0), isFederal BOOLEAN DEFAULT (0), IsSickPay BIT DEFAULT (0), W2Num INTEGER,
  Establishment VARCHAR(30), OtherEIN VARCHAR(11), OfficeOnly VARCHAR(30), EmployerFaxNum VARCHAR(30),
  SumWages DECIMAL(16,2), SumFedIncomeTWH DECIMAL(16,2), SumSSWages DECIMAL(16,2), SumSSTWH DECIMAL(16,2), SumMedicareWagesTips DECIMAL(16,2),
  SumMedicareTWH DECIMAL(16,2), SumSSTips DECIMAL(16,2), SumAllocatedTips DECIMAL(16,2), SumDependentCareBenefits DECIMAL(16,2),
  SumNonqualifiedPlans DECIMAL(16,2), SumDeferred DECIMAL(16,2), ThirdPartySickPay VARCHAR(30), AmtThirdPartyIncomeTax DECIMAL(16,2),
  StateCode VARCHAR(2), StateId VARCHAR(20), SumStateWages DECIMAL(16,2), SumStateTax DECIMAL(16,2), SumLocalWages DECIMAL(16,2),
  SumLocalTax DECIMAL(16,2), IsEfile BOOLEAN);


CREATE TABLE IrsFormData1095B (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IRSBox9 NCHAR(20),                            -- probed by Check1095Btable; no adding script in QueryBuilder
  RecipientDob DATE, OriginCoverage NCHAR(1),    -- Form95Box8Code letter
  EmployerName NCHAR(75), EmployerEin NCHAR(10), EmployerStreet NCHAR(75), EmployerCity NCHAR(29), EmployerState NCHAR(2), EmployerPostal NCHAR(10),
  L23_FirstName NCHAR(20), L23_MI NCHAR(1), L23_LastName NCHAR(20), L23_Suffix NCHAR(3), L23_TIN NCHAR(11), L23_Dob DATE,
  Is23AllMonths BIT, Is23Jan BIT, Is23Feb BIT, Is23Mar BIT, Is23April BIT, Is23May BIT, Is23June BIT, Is23July BIT, Is23Aug BIT, Is23Sep BIT, Is23Oct BIT, Is23Nov BIT, Is23Dec BIT,
  L24_FirstName NCHAR(20), L24_MI NCHAR(1), L24_LastName NCHAR(20), L24_Suffix NCHAR(3), L24_TIN NCHAR(11), L24_Dob DATE,
  Is24AllMonths BIT, Is24Jan BIT, Is24Feb BIT, Is24Mar BIT, Is24April BIT, Is24May BIT, Is24June BIT, Is24July BIT, Is24Aug BIT, Is24Sep BIT, Is24Oct BIT, Is24Nov BIT, Is24Dec BIT,
  L25_FirstName NCHAR(20), L25_MI NCHAR(1), L25_LastName NCHAR(20), L25_Suffix NCHAR(3), L25_TIN NCHAR(11), L25_Dob DATE,
  Is25AllMonths BIT, Is25Jan BIT, Is25Feb BIT, Is25Mar BIT, Is25April BIT, Is25May BIT, Is25June BIT, Is25July BIT, Is25Aug BIT, Is25Sep BIT, Is25Oct BIT, Is25Nov BIT, Is25Dec BIT,
  L26_FirstName NCHAR(20), L26_MI NCHAR(1), L26_LastName NCHAR(20), L26_Suffix NCHAR(3), L26_TIN NCHAR(11), L26_Dob DATE,
  Is26AllMonths BIT, Is26Jan BIT, Is26Feb BIT, Is26Mar BIT, Is26April BIT, Is26May BIT, Is26June BIT, Is26July BIT, Is26Aug BIT, Is26Sep BIT, Is26Oct BIT, Is26Nov BIT, Is26Dec BIT,
  L27_FirstName NCHAR(20), L27_MI NCHAR(1), L27_LastName NCHAR(20), L27_Suffix NCHAR(3), L27_TIN NCHAR(11), L27_Dob DATE,
  Is27AllMonths BIT, Is27Jan BIT, Is27Feb BIT, Is27Mar BIT, Is27April BIT, Is27May BIT, Is27June BIT, Is27July BIT, Is27Aug BIT, Is27Sep BIT, Is27Oct BIT, Is27Nov BIT, Is27Dec BIT,
  L28_FirstName NCHAR(20), L28_MI NCHAR(1), L28_LastName NCHAR(20), L28_Suffix NCHAR(3), L28_TIN NCHAR(11), L28_Dob DATE,
  Is28AllMonths BIT, Is28Jan BIT, Is28Feb BIT, Is28Mar BIT, Is28April BIT, Is28May BIT, Is28June BIT, Is28July BIT, Is28Aug BIT, Is28Sep BIT, Is28Oct BIT, Is28Nov BIT, Is28Dec BIT,
  L29_FirstName NCHAR(20), L29_MI NCHAR(1), L29_LastName NCHAR(20), L29_Suffix NCHAR(3), L29_TIN NCHAR(11), L29_Dob DATE,
  Is29AllMonths BIT, Is29Jan BIT, Is29Feb BIT, Is29Mar BIT, Is29April BIT, Is29May BIT, Is29June BIT, Is29July BIT, Is29Aug BIT, Is29Sep BIT, Is29Oct BIT, Is29Nov BIT, Is29Dec BIT,
  L30_FirstName NCHAR(20), L30_MI NCHAR(1), L30_LastName NCHAR(20), L30_Suffix NCHAR(3), L30_TIN NCHAR(11), L30_Dob DATE,
  Is30AllMonths BIT, Is30Jan BIT, Is30Feb BIT, Is30Mar BIT, Is30April BIT, Is30May BIT, Is30June BIT, Is30July BIT, Is30Aug BIT, Is30Sep BIT, Is30Oct BIT, Is30Nov BIT, Is30Dec BIT,
  L31_FirstName NCHAR(20), L31_MI NCHAR(1), L31_LastName NCHAR(20), L31_Suffix NCHAR(3), L31_TIN NCHAR(11), L31_Dob DATE,
  Is31AllMonths BIT, Is31Jan BIT, Is31Feb BIT, Is31Mar BIT, Is31April BIT, Is31May BIT, Is31June BIT, Is31July BIT, Is31Aug BIT, Is31Sep BIT, Is31Oct BIT, Is31Nov BIT, Is31Dec BIT,
  L32_FirstName NCHAR(20), L32_MI NCHAR(1), L32_LastName NCHAR(20), L32_Suffix NCHAR(3), L32_TIN NCHAR(11), L32_Dob DATE,
  Is32AllMonths BIT, Is32Jan BIT, Is32Feb BIT, Is32Mar BIT, Is32April BIT, Is32May BIT, Is32June BIT, Is32July BIT, Is32Aug BIT, Is32Sep BIT, Is32Oct BIT, Is32Nov BIT, Is32Dec BIT,
  L33_FirstName NCHAR(20), L33_MI NCHAR(1), L33_LastName NCHAR(20), L33_Suffix NCHAR(3), L33_TIN NCHAR(11), L33_Dob DATE,
  Is33AllMonths BIT, Is33Jan BIT, Is33Feb BIT, Is33Mar BIT, Is33April BIT, Is33May BIT, Is33June BIT, Is33July BIT, Is33Aug BIT, Is33Sep BIT, Is33Oct BIT, Is33Nov BIT, Is33Dec BIT,
  L34_FirstName NCHAR(20), L34_MI NCHAR(1), L34_LastName NCHAR(20), L34_Suffix NCHAR(3), L34_TIN NCHAR(11), L34_Dob DATE,
  Is34AllMonths BIT, Is34Jan BIT, Is34Feb BIT, Is34Mar BIT, Is34April BIT, Is34May BIT, Is34June BIT, Is34July BIT, Is34Aug BIT, Is34Sep BIT, Is34Oct BIT, Is34Nov BIT, Is34Dec BIT,
  L35_FirstName NCHAR(20), L35_MI NCHAR(1), L35_LastName NCHAR(20), L35_Suffix NCHAR(3), L35_TIN NCHAR(11), L35_Dob DATE,
  Is35AllMonths BIT, Is35Jan BIT, Is35Feb BIT, Is35Mar BIT, Is35April BIT, Is35May BIT, Is35June BIT, Is35July BIT, Is35Aug BIT, Is35Sep BIT, Is35Oct BIT, Is35Nov BIT, Is35Dec BIT,
  L36_FirstName NCHAR(20), L36_MI NCHAR(1), L36_LastName NCHAR(20), L36_Suffix NCHAR(3), L36_TIN NCHAR(11), L36_Dob DATE,
  Is36AllMonths BIT, Is36Jan BIT, Is36Feb BIT, Is36Mar BIT, Is36April BIT, Is36May BIT, Is36June BIT, Is36July BIT, Is36Aug BIT, Is36Sep BIT, Is36Oct BIT, Is36Nov BIT, Is36Dec BIT,
  L37_FirstName NCHAR(20), L37_MI NCHAR(1), L37_LastName NCHAR(20), L37_Suffix NCHAR(3), L37_TIN NCHAR(11), L37_Dob DATE,
  Is37AllMonths BIT, Is37Jan BIT, Is37Feb BIT, Is37Mar BIT, Is37April BIT, Is37May BIT, Is37June BIT, Is37July BIT, Is37Aug BIT, Is37Sep BIT, Is37Oct BIT, Is37Nov BIT, Is37Dec BIT,
  L38_FirstName NCHAR(20), L38_MI NCHAR(1), L38_LastName NCHAR(20), L38_Suffix NCHAR(3), L38_TIN NCHAR(11), L38_Dob DATE,
  Is38AllMonths BIT, Is38Jan BIT, Is38Feb BIT, Is38Mar BIT, Is38April BIT, Is38May BIT, Is38June BIT, Is38July BIT, Is38Aug BIT, Is38Sep BIT, Is38Oct BIT, Is38Nov BIT, Is38Dec BIT,
  L39_FirstName NCHAR(20), L39_MI NCHAR(1), L39_LastName NCHAR(20), L39_Suffix NCHAR(3), L39_TIN NCHAR(11), L39_Dob DATE,
  Is39AllMonths BIT, Is39Jan BIT, Is39Feb BIT, Is39Mar BIT, Is39April BIT, Is39May BIT, Is39June BIT, Is39July BIT, Is39Aug BIT, Is39Sep BIT, Is39Oct BIT, Is39Nov BIT, Is39Dec BIT,
  L40_FirstName NCHAR(20), L40_MI NCHAR(1), L40_LastName NCHAR(20), L40_Suffix NCHAR(3), L40_TIN NCHAR(11), L40_Dob DATE,
  Is40AllMonths BIT, Is40Jan BIT, Is40Feb BIT, Is40Mar BIT, Is40April BIT, Is40May BIT, Is40June BIT, Is40July BIT, Is40Aug BIT, Is40Sep BIT, Is40Oct BIT, Is40Nov BIT, Is40Dec BIT,
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1095C (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, RecipientId INTEGER NOT NULL REFERENCES Recipient (Id),
  IsCOVERAGE BIT, StartMonth NCHAR(2),
  CoverageAllMonths NCHAR(2), CoverageJan NCHAR(2), CoverageFeb NCHAR(2), CoverageMar NCHAR(2), CoverageApril NCHAR(2), CoverageMay NCHAR(2), CoverageJune NCHAR(2), CoverageJuly NCHAR(2), CoverageAug NCHAR(2), CoverageSep NCHAR(2), CoverageOct NCHAR(2), CoverageNov NCHAR(2), CoverageDec NCHAR(2),
  ContributionAllMonths DECIMAL(13,2), ContributionJan DECIMAL(13,2), ContributionFeb DECIMAL(13,2), ContributionMar DECIMAL(13,2), ContributionApril DECIMAL(13,2), ContributionMay DECIMAL(13,2), ContributionJune DECIMAL(13,2), ContributionJuly DECIMAL(13,2), ContributionAug DECIMAL(13,2), ContributionSep DECIMAL(13,2), ContributionOct DECIMAL(13,2), ContributionNov DECIMAL(13,2), ContributionDec DECIMAL(13,2),
  Section4980hAllMonths NCHAR(2), Section4980hJan NCHAR(2), Section4980hFeb NCHAR(2), Section4980hMar NCHAR(2), Section4980hApril NCHAR(2), Section4980hMay NCHAR(2), Section4980hJune NCHAR(2), Section4980hJuly NCHAR(2), Section4980hAug NCHAR(2), Section4980hSep NCHAR(2), Section4980hOct NCHAR(2), Section4980hNov NCHAR(2), Section4980hDec NCHAR(2),
  L17_FirstName NCHAR(20), L17_MI NCHAR(1), L17_LastName NCHAR(20), L17_Suffix NCHAR(3), L17_TIN NCHAR(11), L17_Dob DATE,
  Is17AllMonths BIT, Is17Jan BIT, Is17Feb BIT, Is17Mar BIT, Is17April BIT, Is17May BIT, Is17June BIT, Is17July BIT, Is17Aug BIT, Is17Sep BIT, Is17Oct BIT, Is17Nov BIT, Is17Dec BIT,
  L18_FirstName NCHAR(20), L18_MI NCHAR(1), L18_LastName NCHAR(20), L18_Suffix NCHAR(3), L18_TIN NCHAR(11), L18_Dob DATE,
  Is18AllMonths BIT, Is18Jan BIT, Is18Feb BIT, Is18Mar BIT, Is18April BIT, Is18May BIT, Is18June BIT, Is18July BIT, Is18Aug BIT, Is18Sep BIT, Is18Oct BIT, Is18Nov BIT, Is18Dec BIT,
  L19_FirstName NCHAR(20), L19_MI NCHAR(1), L19_LastName NCHAR(20), L19_Suffix NCHAR(3), L19_TIN NCHAR(11), L19_Dob DATE,
  Is19AllMonths BIT, Is19Jan BIT, Is19Feb BIT, Is19Mar BIT, Is19April BIT, Is19May BIT, Is19June BIT, Is19July BIT, Is19Aug BIT, Is19Sep BIT, Is19Oct BIT, Is19Nov BIT, Is19Dec BIT,
  L20_FirstName NCHAR(20), L20_MI NCHAR(1), L20_LastName NCHAR(20), L20_Suffix NCHAR(3), L20_TIN NCHAR(11), L20_Dob DATE,
  Is20AllMonths BIT, Is20Jan BIT, Is20Feb BIT, Is20Mar BIT, Is20April BIT, Is20May BIT, Is20June BIT, Is20July BIT, Is20Aug BIT, Is20Sep BIT, Is20Oct BIT, Is20Nov BIT, Is20Dec BIT,
  L21_FirstName NCHAR(20), L21_MI NCHAR(1), L21_LastName NCHAR(20), L21_Suffix NCHAR(3), L21_TIN NCHAR(11), L21_Dob DATE,
  Is21AllMonths BIT, Is21Jan BIT, Is21Feb BIT, Is21Mar BIT, Is21April BIT, Is21May BIT, Is21June BIT, Is21July BIT, Is21Aug BIT, Is21Sep BIT, Is21Oct BIT, Is21Nov BIT, Is21Dec BIT,
  L22_FirstName NCHAR(20), L22_MI NCHAR(1), L22_LastName NCHAR(20), L22_Suffix NCHAR(3), L22_TIN NCHAR(11), L22_Dob DATE,
  Is22AllMonths BIT, Is22Jan BIT, Is22Feb BIT, Is22Mar BIT, Is22April BIT, Is22May BIT, Is22June BIT, Is22July BIT, Is22Aug BIT, Is22Sep BIT, Is22Oct BIT, Is22Nov BIT, Is22Dec BIT,
  L23_FirstName NCHAR(20), L23_MI NCHAR(1), L23_LastName NCHAR(20), L23_Suffix NCHAR(3), L23_TIN NCHAR(11), L23_Dob DATE,
  Is23AllMonths BIT, Is23Jan BIT, Is23Feb BIT, Is23Mar BIT, Is23April BIT, Is23May BIT, Is23June BIT, Is23July BIT, Is23Aug BIT, Is23Sep BIT, Is23Oct BIT, Is23Nov BIT, Is23Dec BIT,
  L24_FirstName NCHAR(20), L24_MI NCHAR(1), L24_LastName NCHAR(20), L24_Suffix NCHAR(3), L24_TIN NCHAR(11), L24_Dob DATE,
  Is24AllMonths BIT, Is24Jan BIT, Is24Feb BIT, Is24Mar BIT, Is24April BIT, Is24May BIT, Is24June BIT, Is24July BIT, Is24Aug BIT, Is24Sep BIT, Is24Oct BIT, Is24Nov BIT, Is24Dec BIT,
  L25_FirstName NCHAR(20), L25_MI NCHAR(1), L25_LastName NCHAR(20), L25_Suffix NCHAR(3), L25_TIN NCHAR(11), L25_Dob DATE,
  Is25AllMonths BIT, Is25Jan BIT, Is25Feb BIT, Is25Mar BIT, Is25April BIT, Is25May BIT, Is25June BIT, Is25July BIT, Is25Aug BIT, Is25Sep BIT, Is25Oct BIT, Is25Nov BIT, Is25Dec BIT,
  L26_FirstName NCHAR(20), L26_MI NCHAR(1), L26_LastName NCHAR(20), L26_Suffix NCHAR(3), L26_TIN NCHAR(11), L26_Dob DATE,
  Is26AllMonths BIT, Is26Jan BIT, Is26Feb BIT, Is26Mar BIT, Is26April BIT, Is26May BIT, Is26June BIT, Is26July BIT, Is26Aug BIT, Is26Sep BIT, Is26Oct BIT, Is26Nov BIT, Is26Dec BIT,
  L27_FirstName NCHAR(20), L27_MI NCHAR(1), L27_LastName NCHAR(20), L27_Suffix NCHAR(3), L27_TIN NCHAR(11), L27_Dob DATE,
  Is27AllMonths BIT, Is27Jan BIT, Is27Feb BIT, Is27Mar BIT, Is27April BIT, Is27May BIT, Is27June BIT, Is27July BIT, Is27Aug BIT, Is27Sep BIT, Is27Oct BIT, Is27Nov BIT, Is27Dec BIT,
  L28_FirstName NCHAR(20), L28_MI NCHAR(1), L28_LastName NCHAR(20), L28_Suffix NCHAR(3), L28_TIN NCHAR(11), L28_Dob DATE,
  Is28AllMonths BIT, Is28Jan BIT, Is28Feb BIT, Is28Mar BIT, Is28April BIT, Is28May BIT, Is28June BIT, Is28July BIT, Is28Aug BIT, Is28Sep BIT, Is28Oct BIT, Is28Nov BIT, Is28Dec BIT,
  L29_FirstName NCHAR(20), L29_MI NCHAR(1), L29_LastName NCHAR(20), L29_Suffix NCHAR(3), L29_TIN NCHAR(11), L29_Dob DATE,
  Is29AllMonths BIT, Is29Jan BIT, Is29Feb BIT, Is29Mar BIT, Is29April BIT, Is29May BIT, Is29June BIT, Is29July BIT, Is29Aug BIT, Is29Sep BIT, Is29Oct BIT, Is29Nov BIT, Is29Dec BIT,
  L30_FirstName NCHAR(20), L30_MI NCHAR(1), L30_LastName NCHAR(20), L30_Suffix NCHAR(3), L30_TIN NCHAR(11), L30_Dob DATE,
  Is30AllMonths BIT, Is30Jan BIT, Is30Feb BIT, Is30Mar BIT, Is30April BIT, Is30May BIT, Is30June BIT, Is30July BIT, Is30Aug BIT, Is30Sep BIT, Is30Oct BIT, Is30Nov BIT, Is30Dec BIT,
  L31_FirstName NCHAR(20), L31_MI NCHAR(1), L31_LastName NCHAR(20), L31_Suffix NCHAR(3), L31_TIN NCHAR(11), L31_Dob DATE,
  Is31AllMonths BIT, Is31Jan BIT, Is31Feb BIT, Is31Mar BIT, Is31April BIT, Is31May BIT, Is31June BIT, Is31July BIT, Is31Aug BIT, Is31Sep BIT, Is31Oct BIT, Is31Nov BIT, Is31Dec BIT,
  L32_FirstName NCHAR(20), L32_MI NCHAR(1), L32_LastName NCHAR(20), L32_Suffix NCHAR(3), L32_TIN NCHAR(11), L32_Dob DATE,
  Is32AllMonths BIT, Is32Jan BIT, Is32Feb BIT, Is32Mar BIT, Is32April BIT, Is32May BIT, Is32June BIT, Is32July BIT, Is32Aug BIT, Is32Sep BIT, Is32Oct BIT, Is32Nov BIT, Is32Dec BIT,
  L33_FirstName NCHAR(20), L33_MI NCHAR(1), L33_LastName NCHAR(20), L33_Suffix NCHAR(3), L33_TIN NCHAR(11), L33_Dob DATE,
  Is33AllMonths BIT, Is33Jan BIT, Is33Feb BIT, Is33Mar BIT, Is33April BIT, Is33May BIT, Is33June BIT, Is33July BIT, Is33Aug BIT, Is33Sep BIT, Is33Oct BIT, Is33Nov BIT, Is33Dec BIT,
  L34_FirstName NCHAR(20), L34_MI NCHAR(1), L34_LastName NCHAR(20), L34_Suffix NCHAR(3), L34_TIN NCHAR(11), L34_Dob DATE,
  Is34AllMonths BIT, Is34Jan BIT, Is34Feb BIT, Is34Mar BIT, Is34April BIT, Is34May BIT, Is34June BIT, Is34July BIT, Is34Aug BIT, Is34Sep BIT, Is34Oct BIT, Is34Nov BIT, Is34Dec BIT,
  IsVoid BIT NOT NULL DEFAULT 0, IsCorrected BIT NOT NULL DEFAULT 0, TaxYear INT, IsPrinted BIT NOT NULL DEFAULT 0,
  ClientId NCHAR(2) COLLATE NOCASE, IsEFile BIT NOT NULL DEFAULT 0, IsFinished BIT NOT NULL DEFAULT 0);

CREATE TABLE IrsFormData1094B (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, FilerId INTEGER NOT NULL REFERENCES Filer (Id),
  TotalFormCount INT, ContactTitle VARCHAR(40), IsCorrected BIT, FILING VARCHAR(1) COLLATE NOCASE);

CREATE TABLE IrsFormData1094C (               -- dropped + recreated EMPTY by CreateTable1094C (verbatim)
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, FilerId INTEGER NOT NULL, FilerContactFirstName NCHAR (20) COLLATE NOCASE,
  FilerContactMI NCHAR (1) COLLATE NOCASE, FilerContactLastName NCHAR (20) COLLATE NOCASE,
  FilerContactSuffix NCHAR (3) COLLATE NOCASE, ProviderName NCHAR (75) COLLATE NOCASE, ProviderEin NCHAR (10) COLLATE NOCASE,
  ProviderStreet NCHAR (75) COLLATE NOCASE, ProviderCity NCHAR (29) COLLATE NOCASE, ProviderState NCHAR (25) COLLATE NOCASE,
  ProviderPostal NCHAR (50) COLLATE NOCASE, ProviderContactFirstName NCHAR (20) COLLATE NOCASE,
  ProviderContactMI NCHAR (1) COLLATE NOCASE, ProviderContactLastName NCHAR (20) COLLATE NOCASE,
  ProviderContactSuffix NCHAR (3) COLLATE NOCASE, ProviderPhone NCHAR (30) COLLATE NOCASE, TotalFormCount INT NOT NULL,
  IsAuthoritative BIT NOT NULL, TotalFormForALE INT, IsMemberALEgroup BIT, IsQualifyingOffer BIT NOT NULL,
  IsSection4980h BIT NOT NULL, Is98percent BIT NOT NULL, ContactTitle VARCHAR (40) COLLATE NOCASE,
  P3AllMonthsEssentialOffer BIT, P3AllMonthsSection4980hCount INT, P3AllMonthsALEmemberCount INT,
  P3AllMonthsAggregatedGroup BIT, P3AllMonthsSection4980hRelief BIT, P3JanEssentialOffer BIT, P3JanSection4980hCount INT,
  P3JanALEmemberCount INT, P3JanAggregatedGroup BIT, P3JanSection4980hRelief BIT, P3FebEssentialOffer BIT,
  P3FebSection4980hCount INT, P3FebALEmemberCount INT, P3FebAggregatedGroup BIT, P3FebSection4980hRelief BIT,
  P3MarEssentialOffer BIT, P3MarSection4980hCount INT, P3MarALEmemberCount INT, P3MarAggregatedGroup BIT,
  P3MarSection4980hRelief BIT, P3AprilEssentialOffer BIT, P3AprilSection4980hCount INT, P3AprilALEmemberCount INT,
  P3AprilAggregatedGroup BIT, P3AprilSection4980hRelief BIT, P3MayEssentialOffer BIT, P3MaySection4980hCount INT,
  P3MayALEmemberCount INT, P3MayAggregatedGroup BIT, P3MaySection4980hRelief BIT, P3JuneEssentialOffer BIT,
  P3JuneSection4980hCount INT, P3JuneALEmemberCount INT, P3JuneAggregatedGroup BIT, P3JuneSection4980hRelief BIT,
  P3JulyEssentialOffer BIT, P3JulySection4980hCount INT, P3JulyALEmemberCount INT, P3JulyAggregatedGroup BIT,
  P3JulySection4980hRelief BIT, P3AugEssentialOffer BIT, P3AugSection4980hCount INT, P3AugALEmemberCount INT,
  P3AugAggregatedGroup BIT, P3AugSection4980hRelief BIT, P3SepEssentialOffer BIT, P3SepSection4980hCount INT,
  P3SepALEmemberCount INT, P3SepAggregatedGroup BIT, P3SepSection4980hRelief BIT, P3OctEssentialOffer BIT,
  P3Octsection4980hCount INT, P3OctALEmemberCount INT, P3OctAggregatedGroup BIT, P3OctSection4980hRelief BIT,
  P3NovEssentialOffer BIT, P3NovSection4980hCount INT, P3NovALEmemberCount INT, P3NovAggregatedGroup BIT,
  P3NovSection4980hRelief BIT, P3DecEssentialOffer BIT, P3DecSection4980hCount INT, P3DecALEmemberCount INT,
  P3DecAggregatedGroup BIT, P3DecSection4980hRelief BIT, P4L36Name NCHAR (40) COLLATE NOCASE,
  P4L36EIN NCHAR (10) COLLATE NOCASE, P4L37Name NCHAR (40) COLLATE NOCASE, P4L37EIN NCHAR (10) COLLATE NOCASE,
  P4L38Name NCHAR (40) COLLATE NOCASE, P4L38EIN NCHAR (10) COLLATE NOCASE, P4L39Name NCHAR (40) COLLATE NOCASE,
  P4L39EIN NCHAR (10) COLLATE NOCASE, P4L40Name NCHAR (40) COLLATE NOCASE, P4L40EIN NCHAR (10) COLLATE NOCASE,
  P4L41Name NCHAR (40) COLLATE NOCASE, P4L41EIN NCHAR (10) COLLATE NOCASE, P4L42Name NCHAR (40) COLLATE NOCASE,
  P4L42EIN NCHAR (10) COLLATE NOCASE, P4L43Name NCHAR (40) COLLATE NOCASE, P4L43EIN NCHAR (10) COLLATE NOCASE,
  P4L44Name NCHAR (40) COLLATE NOCASE, P4L44EIN NCHAR (10) COLLATE NOCASE, P4L45Name NCHAR (40) COLLATE NOCASE,
  P4L45EIN NCHAR (10) COLLATE NOCASE, P4L46Name NCHAR (40) COLLATE NOCASE, P4L46EIN NCHAR (10) COLLATE NOCASE,
  P4L47Name NCHAR (40) COLLATE NOCASE, P4L47EIN NCHAR (10) COLLATE NOCASE, P4L48Name NCHAR (40) COLLATE NOCASE,
  P4L48EIN NCHAR (10) COLLATE NOCASE, P4L49Name NCHAR (40) COLLATE NOCASE, P4L49EIN NCHAR (10) COLLATE NOCASE,
  P4L50Name NCHAR (40) COLLATE NOCASE, P4L50EIN NCHAR (10) COLLATE NOCASE, P4L51Name NCHAR (40) COLLATE NOCASE,
  P4L51EIN NCHAR (10) COLLATE NOCASE, P4L52Name NCHAR (40) COLLATE NOCASE, P4L52EIN NCHAR (10) COLLATE NOCASE,
  P4L53Name NCHAR (40) COLLATE NOCASE, P4L53EIN NCHAR (10) COLLATE NOCASE, P4L54Name NCHAR (40) COLLATE NOCASE,
  P4L54EIN NCHAR (10) COLLATE NOCASE, P4L55Name NCHAR (40) COLLATE NOCASE, P4L55EIN NCHAR (10) COLLATE NOCASE,
  P4L56Name NCHAR (40) COLLATE NOCASE, P4L56EIN NCHAR (10) COLLATE NOCASE, P4L57Name NCHAR (40) COLLATE NOCASE,
  P4L57EIN NCHAR (10) COLLATE NOCASE, P4L58Name NCHAR (40) COLLATE NOCASE, P4L58EIN NCHAR (10) COLLATE NOCASE,
  P4L59Name NCHAR (40) COLLATE NOCASE, P4L59EIN NCHAR (10) COLLATE NOCASE, P4L60Name NCHAR (40) COLLATE NOCASE,
  P4L60EIN NCHAR (10) COLLATE NOCASE, P4L61Name NCHAR (40) COLLATE NOCASE, P4L61EIN NCHAR (10) COLLATE NOCASE,
  P4L62Name NCHAR (40) COLLATE NOCASE, P4L62EIN NCHAR (10) COLLATE NOCASE, P4L63Name NCHAR (40) COLLATE NOCASE,
  P4L63EIN NCHAR (10) COLLATE NOCASE, P4L64Name NCHAR (40) COLLATE NOCASE, P4L64EIN NCHAR (10) COLLATE NOCASE,
  P4L65Name NCHAR (40) COLLATE NOCASE, P4L65EIN NCHAR (10) COLLATE NOCASE, IsCorrected BIT NOT NULL,
  FILING VARCHAR (1) NOT NULL COLLATE NOCASE, IsReserved BIT, ProviderReserved NCHAR (40) COLLATE NOCASE);

CREATE TABLE IrsFormData1096 (
  Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, FilerId INTEGER NOT NULL REFERENCES Filer (Id),
  TotalFormCount INT, FederalTaxWithheld DECIMAL(16,2), TotalReportedAmount DECIMAL(16,2), IsNonEeCompensationOn1099Misc BIT,
  FILING VARCHAR(1) COLLATE NOCASE,             -- 'P' = pending (Create1096/Update1096/DeleteTax1096)
  -- one flag per form type; only IsFiled1099Misc is named in the code, the rest follow that pattern (inferred)
  IsFiled1098 BIT DEFAULT 0, IsFiled1098E BIT DEFAULT 0, IsFiled1098T BIT DEFAULT 0, IsFiled1099A BIT DEFAULT 0, IsFiled1099B BIT DEFAULT 0, IsFiled1099C BIT DEFAULT 0, IsFiled1099Cap BIT DEFAULT 0, IsFiled1099Div BIT DEFAULT 0, IsFiled1099G BIT DEFAULT 0, IsFiled1099Int BIT DEFAULT 0, IsFiled1099Ltc BIT DEFAULT 0, IsFiled1099Misc BIT DEFAULT 0, IsFiled1099Oid BIT DEFAULT 0, IsFiled1099Patr BIT DEFAULT 0, IsFiled1099Q BIT DEFAULT 0, IsFiled1099R BIT DEFAULT 0, IsFiled1099S BIT DEFAULT 0, IsFiled1099Sa BIT DEFAULT 0, IsFiled3921 BIT DEFAULT 0, IsFiled3922 BIT DEFAULT 0, IsFiled5498 BIT DEFAULT 0, IsFiled5498Esa BIT DEFAULT 0, IsFiled5498Sa BIT DEFAULT 0, IsFiledW2G BIT DEFAULT 0);

CREATE TABLE Temp1096 (                        -- read by Create1096/Update1096; creator not in first commit
  FilerId INTEGER, totalForms INT, FederalIncomeTaxWithheld DECIMAL(16,2), TotalAmount DECIMAL(16,2), WithNEC INT);

-- ===== import errors: one row per error the current-year tax form import finds; read by the Import Error List report =====
CREATE TABLE ExcelError (Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, FormType VARCHAR(20) COLLATE NOCASE, RowNumber INT,
  ColumnName VARCHAR(40) COLLATE NOCASE, ErrorDescription VARCHAR(200));
CREATE VIEW vwExcelErrors AS SELECT Id, FormType, RowNumber, ColumnName, ErrorDescription FROM ExcelError;


-- ===== views: every CreateView* script (and CreateTable1094C) runs DROP VIEW without IF EXISTS, so each view must exist first.
-- Placeholders are enough; the scripts replace them with the real definitions.
CREATE VIEW vwFilers AS SELECT 1 AS x;
CREATE VIEW viewFormW2PerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewFormW2gPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1098PerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW IrsForm1098Totals AS SELECT 1 AS x;
CREATE VIEW viewForm1098tPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1099bPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1099cPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1099divPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1099gPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1099intPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1099LtcPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1099miscPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1099PatrPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW IrsForm1099PatrTotals AS SELECT 1 AS x;
CREATE VIEW viewForm1099rPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1099sPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1094BPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1094CPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1095BPerRecipientPerFiler AS SELECT 1 AS x;
CREATE VIEW viewForm1095CPerRecipientPerFiler AS SELECT 1 AS x;

-- ===== rows the program needs
-- The shipped edition (the title picks menus, icons and help) and the one preparer row of an unregistered copy:
-- registration writes its product key, product name and flags.
INSERT INTO Setting (Id, SoftwareTitle) VALUES (1, 'LaserLink for 2019');
INSERT INTO Preparer (Id, ProductKey, IsAccountCreated, hasTutorials, IsEfileGuide, IsTestPrint, showEFileMessage, isCorrectMessage,
  IsEfilePromoted, IsRegistered, IsUsed, IsEfilePopUp) VALUES (1, '', 0, 1, 0, 0, 1, 1, 0, 0, 0, 0);
-- Every form view joins the recipient's country code to lkupCountry.
INSERT INTO lkupCountry (Code, Name, IsDelete) VALUES ('US', 'UNITED STATES', '');
INSERT INTO lkupStateOrProvince (StateOrProvinceCode, Name) VALUES
  ('AL', 'Alabama'), ('AK', 'Alaska'), ('AS', 'American Samoa'), ('AZ', 'Arizona'), ('AR', 'Arkansas'), ('CA', 'California'),
  ('CO', 'Colorado'), ('CT', 'Connecticut'), ('DE', 'Delaware'), ('DC', 'District of Columbia'), ('FL', 'Florida'), ('GA', 'Georgia'),
  ('GU', 'Guam'), ('HI', 'Hawaii'), ('ID', 'Idaho'), ('IL', 'Illinois'), ('IN', 'Indiana'), ('IA', 'Iowa'), ('KS', 'Kansas'),
  ('KY', 'Kentucky'), ('LA', 'Louisiana'), ('ME', 'Maine'), ('MD', 'Maryland'), ('MA', 'Massachusetts'), ('MI', 'Michigan'),
  ('MN', 'Minnesota'), ('MS', 'Mississippi'), ('MO', 'Missouri'), ('MT', 'Montana'), ('NE', 'Nebraska'), ('NV', 'Nevada'),
  ('NH', 'New Hampshire'), ('NJ', 'New Jersey'), ('NM', 'New Mexico'), ('NY', 'New York'), ('NC', 'North Carolina'),
  ('ND', 'North Dakota'), ('MP', 'Northern Mariana Islands'), ('OH', 'Ohio'), ('OK', 'Oklahoma'), ('OR', 'Oregon'),
  ('PA', 'Pennsylvania'), ('PR', 'Puerto Rico'), ('RI', 'Rhode Island'), ('SC', 'South Carolina'), ('SD', 'South Dakota'),
  ('TN', 'Tennessee'), ('TX', 'Texas'), ('UT', 'Utah'), ('VT', 'Vermont'), ('VI', 'Virgin Islands'), ('VA', 'Virginia'),
  ('WA', 'Washington'), ('WV', 'West Virginia'), ('WI', 'Wisconsin'), ('WY', 'Wyoming');

-- ===== filing deadlines (Help > Important Filing Deadlines), one row a form for each edition (SoftwareVersion: LSL, TFP, ACA) =====
CREATE TABLE IF NOT EXISTS FilingDeadlines (Id INTEGER PRIMARY KEY AUTOINCREMENT NOT NULL, FormType VARCHAR(20), RecipientCopy VARCHAR(25), PaperFiling VARCHAR(25), ElectronicFiling VARCHAR(25), SoftwareVersion VARCHAR(25));
INSERT INTO FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) VALUES
  ('1094-B', 'N/A', 'February 28', 'March 31', 'LSL'), ('1094-C', 'N/A', 'February 28', 'March 31', 'LSL'),
  ('1095-B', 'March 2', 'February 28', 'March 31', 'LSL'), ('1095-C', 'March 2', 'February 28', 'March 31', 'LSL'),
  ('1096', 'N/A', 'February 28', 'March 31', 'LSL'), ('1098', 'January 31', 'February 28', 'March 31', 'LSL'),
  ('1098-E', 'January 31', 'February 28', 'March 31', 'LSL'), ('1098-T', 'January 31', 'February 28', 'March 31', 'LSL'),
  ('1099-A', 'January 31', 'February 28', 'March 31', 'LSL'), ('1099-B', 'February 15**', 'February 28', 'March 31', 'LSL'),
  ('1099-C', 'January 31', 'February 28', 'March 31', 'LSL'), ('1099-CAP', 'January 31', 'February 28', 'March 31', 'LSL'),
  ('1099-DIV', 'January 31**', 'February 28', 'March 31', 'LSL'), ('1099-G', 'January 31', 'February 28', 'March 31', 'LSL'),
  ('1099-INT', 'January 31**', 'February 28', 'March 31', 'LSL'), ('1099-LTC', 'January 31', 'February 28', 'March 31', 'LSL'),
  ('1099-MISC', 'January 31', 'February 28*', 'January 31**', 'LSL'), ('1099-OID', 'January 31', 'February 28', 'March 31', 'LSL'),
  ('1099-PATR', 'January 31', 'February 28', 'March 31', 'LSL'), ('1099-Q', 'January 31', 'February 28', 'March 31', 'LSL'),
  ('1099-R', 'January 31', 'February 28', 'March 31', 'LSL'), ('1099-S', 'February 15', 'February 28', 'March 31', 'LSL'),
  ('1099-SA', 'January 31', 'February 28', 'March 31', 'LSL'), ('3921', 'January 31', 'February 28', 'March 31', 'LSL'),
  ('3922', 'January 31', 'February 28', 'March 31', 'LSL'), ('5498', 'May 31', 'May 31', 'May 31', 'LSL'),
  ('5498-ESA', 'April 30', 'May 31', 'May 31', 'LSL'), ('5498-SA', 'May 31', 'May 31', 'May 31', 'LSL'),
  ('W-2', 'January 31', 'January 31', 'January 31', 'LSL'), ('W-2C', 'As soon as possible', 'As soon as possible', 'As soon as possible', 'LSL'),
  ('W-2G', 'January 31', 'February 28', 'March 31', 'LSL'), ('W-3', 'N/A', 'January 31', 'January 31', 'LSL'),
  ('W-3C', 'N/A', 'As soon as possible', 'As soon as possible', 'LSL');
INSERT INTO FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion)
  SELECT FormType, RecipientCopy, PaperFiling, ElectronicFiling, 'TFP' FROM FilingDeadlines WHERE SoftwareVersion = 'LSL'
  AND FormType IN ('1096', '1098', '1098-T', '1099-B', '1099-C', '1099-DIV', '1099-INT', '1099-MISC', '1099-R', '1099-S', 'W-2', 'W-3') ORDER BY Id;
INSERT INTO FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion)
  SELECT FormType, RecipientCopy, PaperFiling, ElectronicFiling, 'ACA' FROM FilingDeadlines WHERE SoftwareVersion = 'LSL'
  AND FormType IN ('1094-B', '1094-C', '1095-B', '1095-C') ORDER BY Id;
