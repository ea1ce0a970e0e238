Imports System.Data.SQLite


Partial Public Class QueryBuilder

#Region "Create Single View from Tables"
    ''' <summary>
    ''' Returns one script that drops and rebuilds IrsFormData1094C and then rebuilds the view over
    ''' it. Any 1094-C rows already stored are lost when it runs.
    ''' </summary>
    Public Shared Function CreateTable1094C() As String
        ' The string holds several semicolon-separated statements inside one transaction, so the
        ' caller must execute all of them in order for COMMIT to be reached. DROP TABLE and DROP
        ' VIEW have no IF EXISTS, so both objects must already exist. Any insert into the new
        ' table must supply FilerId, TotalFormCount, IsAuthoritative, IsQualifyingOffer,
        ' IsSection4980h, Is98percent, IsCorrected and FILING, which are the NOT NULL columns.
        ' SQLite does not enforce the NCHAR and VARCHAR lengths, so longer text is stored whole
        ' and any limit must be kept by the code that writes rows. FilerId has no REFERENCES
        ' clause, so only the view's join ties it to Filer.
        Dim sSql As String = "BEGIN TRANSACTION;
			   DROP TABLE IF EXISTS sqlitestudio_temp_table;
                PRAGMA foreign_keys = 0;
                DROP TABLE IrsFormData1094C;
                CREATE TABLE IrsFormData1094C (
                    Id                            INTEGER      PRIMARY KEY AUTOINCREMENT NOT NULL,
                    FilerId                       INTEGER      NOT NULL,
                    FilerContactFirstName         NCHAR (20)   COLLATE NOCASE,
                    FilerContactMI                NCHAR (1)    COLLATE NOCASE,
                    FilerContactLastName          NCHAR (20)   COLLATE NOCASE,
                    FilerContactSuffix            NCHAR (3)    COLLATE NOCASE,
                    ProviderName                  NCHAR (75)   COLLATE NOCASE,
                    ProviderEin                   NCHAR (10)   COLLATE NOCASE,
                    ProviderStreet                NCHAR (75)   COLLATE NOCASE,
                    ProviderCity                  NCHAR (29)   COLLATE NOCASE,
                    ProviderState                 NCHAR (25)   COLLATE NOCASE,
                    ProviderPostal                NCHAR (50)   COLLATE NOCASE,
                    ProviderContactFirstName      NCHAR (20)   COLLATE NOCASE,
                    ProviderContactMI             NCHAR (1)    COLLATE NOCASE,
                    ProviderContactLastName       NCHAR (20)   COLLATE NOCASE,
                    ProviderContactSuffix         NCHAR (3)    COLLATE NOCASE,
                    ProviderPhone                 NCHAR (30)   COLLATE NOCASE,
                    TotalFormCount                INT          NOT NULL,
                    IsAuthoritative               BIT          NOT NULL,
                    TotalFormForALE               INT,
                    IsMemberALEgroup              BIT,
                    IsQualifyingOffer             BIT          NOT NULL,
                    IsSection4980h                BIT          NOT NULL,
                    Is98percent                   BIT          NOT NULL,
                    ContactTitle                  VARCHAR (40) COLLATE NOCASE,
                    P3AllMonthsEssentialOffer     BIT,
                    P3AllMonthsSection4980hCount  INT,
                    P3AllMonthsALEmemberCount     INT,
                    P3AllMonthsAggregatedGroup    BIT,
                    P3AllMonthsSection4980hRelief BIT,
                    P3JanEssentialOffer           BIT,
                    P3JanSection4980hCount        INT,
                    P3JanALEmemberCount           INT,
                    P3JanAggregatedGroup          BIT,
                    P3JanSection4980hRelief       BIT,
                    P3FebEssentialOffer           BIT,
                    P3FebSection4980hCount        INT,
                    P3FebALEmemberCount           INT,
                    P3FebAggregatedGroup          BIT,
                    P3FebSection4980hRelief       BIT,
                    P3MarEssentialOffer           BIT,
                    P3MarSection4980hCount        INT,
                    P3MarALEmemberCount           INT,
                    P3MarAggregatedGroup          BIT,
                    P3MarSection4980hRelief       BIT,
                    P3AprilEssentialOffer         BIT,
                    P3AprilSection4980hCount      INT,
                    P3AprilALEmemberCount         INT,
                    P3AprilAggregatedGroup        BIT,
                    P3AprilSection4980hRelief     BIT,
                    P3MayEssentialOffer           BIT,
                    P3MaySection4980hCount        INT,
                    P3MayALEmemberCount           INT,
                    P3MayAggregatedGroup          BIT,
                    P3MaySection4980hRelief       BIT,
                    P3JuneEssentialOffer          BIT,
                    P3JuneSection4980hCount       INT,
                    P3JuneALEmemberCount          INT,
                    P3JuneAggregatedGroup         BIT,
                    P3JuneSection4980hRelief      BIT,
                    P3JulyEssentialOffer          BIT,
                    P3JulySection4980hCount       INT,
                    P3JulyALEmemberCount          INT,
                    P3JulyAggregatedGroup         BIT,
                    P3JulySection4980hRelief      BIT,
                    P3AugEssentialOffer           BIT,
                    P3AugSection4980hCount        INT,
                    P3AugALEmemberCount           INT,
                    P3AugAggregatedGroup          BIT,
                    P3AugSection4980hRelief       BIT,
                    P3SepEssentialOffer           BIT,
                    P3SepSection4980hCount        INT,
                    P3SepALEmemberCount           INT,
                    P3SepAggregatedGroup          BIT,
                    P3SepSection4980hRelief       BIT,
                    P3OctEssentialOffer           BIT,
                    P3Octsection4980hCount        INT,
                    P3OctALEmemberCount           INT,
                    P3OctAggregatedGroup          BIT,
                    P3OctSection4980hRelief       BIT,
                    P3NovEssentialOffer           BIT,
                    P3NovSection4980hCount        INT,
                    P3NovALEmemberCount           INT,
                    P3NovAggregatedGroup          BIT,
                    P3NovSection4980hRelief       BIT,
                    P3DecEssentialOffer           BIT,
                    P3DecSection4980hCount        INT,
                    P3DecALEmemberCount           INT,
                    P3DecAggregatedGroup          BIT,
                    P3DecSection4980hRelief       BIT,
                    P4L36Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L36EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L37Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L37EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L38Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L38EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L39Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L39EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L40Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L40EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L41Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L41EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L42Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L42EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L43Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L43EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L44Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L44EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L45Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L45EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L46Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L46EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L47Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L47EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L48Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L48EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L49Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L49EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L50Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L50EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L51Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L51EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L52Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L52EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L53Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L53EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L54Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L54EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L55Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L55EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L56Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L56EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L57Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L57EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L58Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L58EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L59Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L59EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L60Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L60EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L61Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L61EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L62Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L62EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L63Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L63EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L64Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L64EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L65Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L65EIN                      NCHAR (10)   COLLATE NOCASE,
                    IsCorrected                   BIT          NOT NULL,
                    FILING                        VARCHAR (1)  NOT NULL  COLLATE NOCASE,
                    IsReserved                    BIT,
                    ProviderReserved              NCHAR (40)   COLLATE NOCASE);  
            PRAGMA foreign_keys = 1;
                DROP VIEW viewForm1094CPerRecipientPerFiler;
                CREATE VIEW viewForm1094CPerRecipientPerFiler AS
                    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
                       FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
                       FilerEntity.AddressCity AS FilerCity, FilerState.Name AS FilerState,
                       FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
                       FilerEntity.Phone, t94c.FilerContactFirstName, t94c.FilerContactMI, t94c.FilerContactLastName,
                       t94c.FilerContactSuffix, t94c.ProviderName, t94c.ProviderEin, t94c.ProviderStreet,
                       t94c.ProviderCity, t94c.ProviderState, t94c.ProviderPostal, t94c.ProviderContactFirstName,
                       t94c.ProviderContactMI, t94c.ProviderContactLastName, t94c.ProviderContactSuffix,
                       t94c.ProviderPhone, t94c.TotalFormCount, t94c.IsAuthoritative, t94c.TotalFormForALE,
                       t94c.IsMemberALEgroup, t94c.IsQualifyingOffer, t94c.Is98percent, t94c.ContactTitle,
                       t94c.P3AllMonthsEssentialOffer, t94c.P3AllMonthsSection4980hCount,
                       t94c.P3AllMonthsALEmemberCount, t94c.P3AllMonthsAggregatedGroup, t94c.P3AllMonthsSection4980hRelief,
                       t94c.P3JanEssentialOffer, t94c.P3JanSection4980hCount, t94c.P3JanALEmemberCount,
                       t94c.P3JanAggregatedGroup, t94c.P3JanSection4980hRelief,
                       t94c.P3FebEssentialOffer, t94c.P3FebSection4980hCount, t94c.P3FebALEmemberCount,
                       t94c.P3FebAggregatedGroup, t94c.P3FebSection4980hRelief,
                       t94c.P3MarEssentialOffer, t94c.P3MarSection4980hCount, t94c.P3MarALEmemberCount,
                       t94c.P3MarAggregatedGroup, t94c.P3MarSection4980hRelief,
                       t94c.P3AprilEssentialOffer, t94c.P3AprilSection4980hCount, t94c.P3AprilALEmemberCount,
                       t94c.P3AprilAggregatedGroup, t94c.P3AprilSection4980hRelief,
                       t94c.P3MayEssentialOffer, t94c.P3MaySection4980hCount, t94c.P3MayALEmemberCount,
                       t94c.P3MayAggregatedGroup, t94c.P3MaySection4980hRelief,
                       t94c.P3JuneEssentialOffer, t94c.P3JuneSection4980hCount, t94c.P3JuneALEmemberCount,
                       t94c.P3JuneAggregatedGroup, t94c.P3JuneSection4980hRelief,
                       t94c.P3JulyEssentialOffer, t94c.P3JulySection4980hCount, t94c.P3JulyALEmemberCount,
                       t94c.P3JulyAggregatedGroup, t94c.P3JulySection4980hRelief,
                       t94c.P3AugEssentialOffer, t94c.P3AugSection4980hCount, t94c.P3AugALEmemberCount,
                       t94c.P3AugAggregatedGroup, t94c.P3AugSection4980hRelief,
                       t94c.P3SepEssentialOffer, t94c.P3SepSection4980hCount, t94c.P3SepALEmemberCount,
                       t94c.P3SepAggregatedGroup, t94c.P3SepSection4980hRelief,
                       t94c.P3OctEssentialOffer, t94c.P3Octsection4980hCount, t94c.P3OctALEmemberCount,
                       t94c.P3OctAggregatedGroup, t94c.P3OctSection4980hRelief,
                       t94c.P3NovEssentialOffer, t94c.P3NovSection4980hCount, t94c.P3NovALEmemberCount,
                       t94c.P3NovAggregatedGroup, t94c.P3NovSection4980hRelief,
                       t94c.P3DecEssentialOffer, t94c.P3DecSection4980hCount, t94c.P3DecALEmemberCount,
                       t94c.P3DecAggregatedGroup, t94c.P3DecSection4980hRelief,
                       t94c.P4L36Name, t94c.P4L36EIN, t94c.P4L37Name, t94c.P4L37EIN, t94c.P4L38Name, t94c.P4L38EIN,
                       t94c.P4L39Name, t94c.P4L39EIN, t94c.P4L40Name, t94c.P4L40EIN, t94c.P4L41Name, t94c.P4L41EIN,
                       t94c.P4L42Name, t94c.P4L42EIN, t94c.P4L43Name, t94c.P4L43EIN, t94c.P4L44Name, t94c.P4L44EIN,
                       t94c.P4L45Name, t94c.P4L45EIN, t94c.P4L46Name, t94c.P4L46EIN, t94c.P4L47Name, t94c.P4L47EIN,
                       t94c.P4L48Name, t94c.P4L48EIN, t94c.P4L49Name, t94c.P4L49EIN, t94c.P4L50Name, t94c.P4L50EIN,
                       t94c.P4L51Name, t94c.P4L51EIN, t94c.P4L52Name, t94c.P4L52EIN, t94c.P4L53Name, t94c.P4L53EIN,
                       t94c.P4L54Name, t94c.P4L54EIN, t94c.P4L55Name, t94c.P4L55EIN, t94c.P4L56Name, t94c.P4L56EIN,
                       t94c.P4L57Name, t94c.P4L57EIN, t94c.P4L58Name, t94c.P4L58EIN, t94c.P4L59Name, t94c.P4L59EIN,
                       t94c.P4L60Name, t94c.P4L60EIN, t94c.P4L61Name, t94c.P4L61EIN, t94c.P4L62Name, t94c.P4L62EIN,
                       t94c.P4L63Name, t94c.P4L63EIN, t94c.P4L64Name, t94c.P4L64EIN, t94c.P4L65Name, t94c.P4L65EIN,
                       t94c.IsCorrected, t94c.FILING
                FROM BusinessEntity AS FilerEntity
                       INNER JOIN
                       Filer ON FilerEntity.Id = Filer.FilerEntityId
                       INNER JOIN
                       lkupStateOrProvince AS FilerState ON FilerEntity.AddressStateOrProvince = FilerState.StateOrProvinceCode
                       INNER JOIN
                       IrsFormData1094C AS t94c ON Filer.Id = t94c.FilerId
                 ORDER BY P_NAME;
				 COMMIT;"
        ' The view text in this script matches CreateView1094C, so a change to the view has to be
        ' made in both places.
        Return sSql
    End Function
    ''' <summary>
    ''' Rebuilds only the view and leaves the table's rows alone. This is the one to use when only
    ''' the view's column list or joins change.
    ''' </summary>
    Public Shared Function CreateView1094C() As String
        ' The inner joins drop a filer from the view when it has no IrsFormData1094C row or when
        ' its state code has no match in lkupStateOrProvince. FilerZip joins the country code, a
        ' comma, two spaces and the postal code. For example, 'US' and '12345' give 'US,  12345'.
        ' If either part is NULL the whole value is NULL. The view does not include
        ' IsSection4980h, IsReserved or ProviderReserved, so anything that reads the view cannot
        ' see them.
        Dim sSql As String = "BEGIN TRANSACTION;
				DROP VIEW viewForm1094CPerRecipientPerFiler;
				CREATE VIEW viewForm1094CPerRecipientPerFiler AS
                SELECT Filer.Id AS COMPFEDID,
                       FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2, FilerEntity.TaxId AS FEDERALID,
                       FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
                       FilerEntity.AddressCity AS FilerCity, FilerState.Name AS FilerState,
                       FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip, FilerEntity.Phone,
                       t94c.FilerContactFirstName, t94c.FilerContactMI, t94c.FilerContactLastName, t94c.FilerContactSuffix,
                       t94c.ProviderName, t94c.ProviderEin, t94c.ProviderStreet, t94c.ProviderCity, t94c.ProviderState, t94c.ProviderPostal,
                       t94c.ProviderContactFirstName, t94c.ProviderContactMI, t94c.ProviderContactLastName, t94c.ProviderContactSuffix,
                       t94c.ProviderPhone, t94c.TotalFormCount, t94c.IsAuthoritative, t94c.TotalFormForALE,
                       t94c.IsMemberALEgroup, t94c.IsQualifyingOffer, t94c.Is98percent, t94c.ContactTitle,
                       t94c.P3AllMonthsEssentialOffer, t94c.P3AllMonthsSection4980hCount, t94c.P3AllMonthsALEmemberCount,
                       t94c.P3AllMonthsAggregatedGroup, t94c.P3AllMonthsSection4980hRelief,
                       t94c.P3JanEssentialOffer, t94c.P3JanSection4980hCount, t94c.P3JanALEmemberCount,
                       t94c.P3JanAggregatedGroup, t94c.P3JanSection4980hRelief,
                       t94c.P3FebEssentialOffer, t94c.P3FebSection4980hCount, t94c.P3FebALEmemberCount,
                       t94c.P3FebAggregatedGroup, t94c.P3FebSection4980hRelief,
                       t94c.P3MarEssentialOffer, t94c.P3MarSection4980hCount, t94c.P3MarALEmemberCount,
                       t94c.P3MarAggregatedGroup, t94c.P3MarSection4980hRelief,
                       t94c.P3AprilEssentialOffer, t94c.P3AprilSection4980hCount, t94c.P3AprilALEmemberCount,
                       t94c.P3AprilAggregatedGroup, t94c.P3AprilSection4980hRelief,
                       t94c.P3MayEssentialOffer, t94c.P3MaySection4980hCount, t94c.P3MayALEmemberCount,
                       t94c.P3MayAggregatedGroup, t94c.P3MaySection4980hRelief,
                       t94c.P3JuneEssentialOffer, t94c.P3JuneSection4980hCount, t94c.P3JuneALEmemberCount,
                       t94c.P3JuneAggregatedGroup, t94c.P3JuneSection4980hRelief,
                       t94c.P3JulyEssentialOffer, t94c.P3JulySection4980hCount, t94c.P3JulyALEmemberCount,
                       t94c.P3JulyAggregatedGroup, t94c.P3JulySection4980hRelief,
                       t94c.P3AugEssentialOffer, t94c.P3AugSection4980hCount, t94c.P3AugALEmemberCount,
                       t94c.P3AugAggregatedGroup, t94c.P3AugSection4980hRelief,
                       t94c.P3SepEssentialOffer, t94c.P3SepSection4980hCount, t94c.P3SepALEmemberCount,
                       t94c.P3SepAggregatedGroup, t94c.P3SepSection4980hRelief,
                       t94c.P3OctEssentialOffer, t94c.P3Octsection4980hCount, t94c.P3OctALEmemberCount,
                       t94c.P3OctAggregatedGroup, t94c.P3OctSection4980hRelief,
                       t94c.P3NovEssentialOffer, t94c.P3NovSection4980hCount, t94c.P3NovALEmemberCount,
                       t94c.P3NovAggregatedGroup, t94c.P3NovSection4980hRelief,
                       t94c.P3DecEssentialOffer, t94c.P3DecSection4980hCount, t94c.P3DecALEmemberCount,
                       t94c.P3DecAggregatedGroup, t94c.P3DecSection4980hRelief,
                       t94c.P4L36Name, t94c.P4L36EIN, t94c.P4L37Name, t94c.P4L37EIN, t94c.P4L38Name, t94c.P4L38EIN,
                       t94c.P4L39Name, t94c.P4L39EIN, t94c.P4L40Name, t94c.P4L40EIN, t94c.P4L41Name, t94c.P4L41EIN,
                       t94c.P4L42Name, t94c.P4L42EIN, t94c.P4L43Name, t94c.P4L43EIN, t94c.P4L44Name, t94c.P4L44EIN,
                       t94c.P4L45Name, t94c.P4L45EIN, t94c.P4L46Name, t94c.P4L46EIN, t94c.P4L47Name, t94c.P4L47EIN,
                       t94c.P4L48Name, t94c.P4L48EIN, t94c.P4L49Name, t94c.P4L49EIN, t94c.P4L50Name, t94c.P4L50EIN,
                       t94c.P4L51Name, t94c.P4L51EIN, t94c.P4L52Name, t94c.P4L52EIN, t94c.P4L53Name, t94c.P4L53EIN, 
                       t94c.P4L54Name, t94c.P4L54EIN, t94c.P4L55Name, t94c.P4L55EIN, t94c.P4L56Name, t94c.P4L56EIN,
                       t94c.P4L57Name, t94c.P4L57EIN, t94c.P4L58Name, t94c.P4L58EIN, t94c.P4L59Name, t94c.P4L59EIN,
                       t94c.P4L60Name, t94c.P4L60EIN, t94c.P4L61Name, t94c.P4L61EIN, t94c.P4L62Name, t94c.P4L62EIN,
                       t94c.P4L63Name, t94c.P4L63EIN, t94c.P4L64Name, t94c.P4L64EIN, t94c.P4L65Name, t94c.P4L65EIN,
                       t94c.IsCorrected, t94c.FILING
                  FROM BusinessEntity AS FilerEntity
                       INNER JOIN
                       Filer ON FilerEntity.Id = Filer.FilerEntityId
                       INNER JOIN
                       lkupStateOrProvince AS FilerState ON FilerEntity.AddressStateOrProvince = FilerState.StateOrProvinceCode
                       INNER JOIN
                       IrsFormData1094C AS t94c ON Filer.Id = t94c.FilerId
                 ORDER BY P_NAME;
				 COMMIT;"
        ' Nothing here touches IrsFormData1094C, because a view stores no rows and dropping it
        ' removes only its saved SELECT. The DROP VIEW has no IF EXISTS, so the view must already
        ' exist or the script stops before CREATE VIEW runs. A filer with several IrsFormData1094C
        ' rows appears once per row, and each of those rows repeats the filer's entity columns.
        ' Rows come back sorted by P_NAME, which is the filer entity's EntityName1. The caller
        ' receives only the script text and has to execute every statement through COMMIT.
        Return sSql
    End Function

    ''' <summary>
    ''' Each of these site updates changes only rows whose CodeNumber matches exactly, including the
    ''' spaces. If no row matches, nothing changes and no error is raised, so they can be run more
    ''' than once.
    ''' </summary>
    Public Shared Function UpdateAcaTestSites() As String
        ' Only PartnerSite is written, so CodeNumber, PartnerName and SoftwareTitle keep their
        ' values. A single UPDATE is atomic in SQLite on its own, so unlike the 1094-C scripts
        ' this one needs no BEGIN and COMMIT around it. If PartnerSite already holds the value,
        ' running it again leaves the row's contents as they were.
        Dim sSql As String = "UPDATE SoftwareProductKey SET PartnerSite = 'staging.example' WHERE CodeNumber = '3818 7698 TEST';"
        Return sSql
    End Function

    ''' <summary>
    ''' Uses the same statement shape as UpdateAcaTestSites, and only the matched CodeNumber
    ''' differs. No shared constant holds the target site, so changing that site means editing each
    ''' of these functions separately.
    ''' </summary>
    Public Shared Function UpdateLaserLinkTestSites() As String
        ' The function returns only the statement text. Executing it, and reading the affected-row
        ' count if needed, is left to the caller. That count is zero when no key matches.
        Dim sSql As String = "UPDATE SoftwareProductKey SET PartnerSite = 'staging.example' WHERE CodeNumber = '2233 9290 TEST';"
        Return sSql
    End Function

    ''' <summary>
    ''' Its CodeNumber has the same number part as the key in UpdateTfpAmazon, and only the
    ''' four-character suffix decides which of the two rows is changed.
    ''' </summary>
    Public Shared Function UpdateTfpTestSites() As String
        ' WHERE compares the whole string, so this leaves the AM19 row with the same number
        ' untouched. This update and UpdateTfpAmazon can run in either order and give the same
        ' result.
        Dim sSql As String = "UPDATE SoftwareProductKey SET PartnerSite = 'staging.example' WHERE CodeNumber = '5290 2730 TEST';"
        Return sSql
    End Function

    ''' <summary>
    ''' Points the AM19 key of the same product number at the retail partner site, not the staging
    ''' site.
    ''' </summary>
    Public Shared Function UpdateTfpAmazon() As String
        ' No other function here matches this CodeNumber, so the outcome is the same whether it
        ' runs before or after the test-site updates. The value it writes differs from the
        ' test-site value, so this key's PartnerSite ends up unlike that of the TEST key that
        ' shares its number.
        Dim sSql As String = "UPDATE SoftwareProductKey SET PartnerSite = 'retail.example' WHERE CodeNumber = '5290 2730 AM19';"
        Return sSql
    End Function

    ''' <summary>
    ''' Despite the name, this only inserts and never updates an existing row.
    ''' </summary>
    Public Shared Function UpdateLaserLinkXlTestSites() As String
        ' The NOT EXISTS test makes a rerun add nothing, but only when a row holds all four values
        ' together. A row with the same CodeNumber and a different PartnerSite or title does not
        ' block the insert. The Id is given explicitly as 28 rather than left for the database to
        ' assign.
        Dim sSql As String = "INSERT INTO SoftwareProductKey(Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle) 
            SELECT 28, '2233 9291 TEST', 'LaserLink XL for Testsite', 'staging.example', 'LSL' 
            WHERE NOT EXISTS(SELECT 1 FROM SoftwareProductKey 
            WHERE CodeNumber = '2233 9291 TEST' AND PartnerName = 'LaserLink XL for Testsite' 
            AND PartnerSite = 'staging.example' AND SoftwareTitle = 'LSL');"
        ' A SELECT with no FROM yields one row when its WHERE holds and none when it does not, so
        ' the INSERT adds either exactly one row or nothing. The returned string is a single
        ' statement, so it runs atomically without a surrounding transaction.
        Return sSql
    End Function

    ''' <summary>
    ''' Returns one row per PId. When a PId has several rows with different PName values, SQLite
    ''' takes PName from one of them without a defined choice.
    ''' </summary>
    Public Shared Function GetExportedPayerList() As String

        ' With no ORDER BY, SQL does not fix the order of the returned rows. Rows with a NULL PId
        ' fall into a single group of their own, and rows with the same PId number collapse into
        ' one.
        Dim sSQL As String = "SELECT PId, PName from TempExportPayer GROUP BY PId;"

        ' The query takes no parameters, so every call returns the same text. The rows it yields
        ' depend only on what TempExportPayer holds when it is executed. Each result row carries
        ' just PId and PName, the names a caller reads them by.
        Return sSQL
    End Function
    ''' <summary>
    ''' filterId is written into the SQL as its decimal text, so 42 gives WHERE PId = 42. Grouping
    ''' by Id collapses repeated rows for the same Id into one.
    ''' </summary>
    Public Shared Function GetExportedRecipientList(filterId As Integer) As String

        ' The aliases are single-quoted so the column headings can contain spaces. SQLite accepts
        ' a string literal as an alias.
        Dim sSQL As String = "SELECT RFIN AS TIN, RName1 AS 'Full Name', RName2 AS 'Alternate Name' from TempExportPayer WHERE PId = " & filterId & " GROUP BY Id;"

        ' filterId is an Integer, so its text is digits with an optional minus sign; for example,
        ' -3 gives WHERE PId = -3. Rows whose PId is NULL never match. RFIN, RName1 and RName2 are
        ' not aggregated, so for an Id repeated with differing values SQLite takes them from one
        ' of its rows without a defined choice.
        Return sSQL
    End Function
    ''' <summary>
    ''' isExport picks which filers are listed: 0 gives those whose entity has CompIsSelfComp = 0,
    ''' and 1 gives those with 1. Any other value adds no WHERE clause, so every filer is listed.
    ''' </summary>
    Public Shared Function GetPayersToExport(isExport As Integer) As String

        ' The query returns two columns, f.Id and the entity's EntityName1. The INNER JOIN keeps
        ' only filers whose FilerEntityId matches a BusinessEntity row. A filer without such a row
        ' never appears, whatever isExport is.
        Dim sSQL As String = "Select f.Id, bus.EntityName1 from Filer f "
        ' Each fragment ends in a space so that the next clause appended to sSQL does not run into
        ' the previous word.
        sSQL += "INNER JOIN BusinessEntity bus On bus.Id = f.FilerEntityId "
        ' The two checks are exclusive, so at most one WHERE clause is ever added.
        If isExport = 0 Then
            ' A NULL CompIsSelfComp fails both this test and the one below. Such filers are
            ' therefore listed only when isExport is neither 0 nor 1 and no WHERE is added.
            sSQL += "WHERE bus.CompIsSelfComp = 0 "
        End If
        ' For example, isExport = 1 skips the first branch and takes this one, so the text reads
        ' ...f.FilerEntityId WHERE bus.CompIsSelfComp = 1  GROUP BY f.Id, bus.EntityName1;
        If isExport = 1 Then
            ' Only the literal 1 is tested here. An entity whose flag holds some other non-zero
            ' value is left out of both filtered lists and shows up only in the unfiltered one.
            sSQL += "WHERE bus.CompIsSelfComp = 1 "
        End If
        ' The leading space leaves a double space after a WHERE clause, which SQLite ignores.
        ' Grouping on both columns removes duplicate rows for the same filer.
        sSQL += " GROUP BY f.Id, bus.EntityName1;"

        ' With isExport = 5, neither branch runs and the text is the base query plus the GROUP BY,
        ' with no WHERE. No ORDER BY is added, so SQL leaves the row order unset, and a caller
        ' that needs an order has to sort the rows itself.
        Return sSQL
    End Function

    ''' <summary>
    ''' The flag here is tested on the recipient's entity, not the filer's. Unlike
    ''' GetPayersToExport, every isExport value filters the rows. A value of 2, for example, matches
    ''' only recipients whose CompIsSelfComp is 2.
    ''' </summary>
    Public Shared Function GetRecipientsOfPayersToExport(filerId As Integer, isExport As Integer) As String

        ' Each returned row pairs one recipient entity Id with its filer's Id and name. If the
        ' filer has no recipients with a matching flag, the result is empty.
        Dim sSQL As String = "Select Filer.Id As COMPFEDID, FilerEntity.EntityName1 As P_NAME,  
                RecipientEntity.Id as Id, RecipientEntity.CompIsSelfComp 
                FROM BusinessEntity AS RecipientEntity INNER JOIN 
                Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId INNER JOIN 
                Filer ON Recipient.FilerId = Filer.Id INNER JOIN 
                BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id 
                WHERE Filer.Id = " & filerId & " AND RecipientEntity.CompIsSelfComp = " & isExport

        ' With filerId = 7 and isExport = 0, the statement ends WHERE Filer.Id = 7 AND
        ' RecipientEntity.CompIsSelfComp = 0. It has no trailing semicolon, which a single
        ' statement does not need. A recipient entity reached through two Recipient rows of the
        ' same filer appears twice, because nothing groups the rows. Recipients whose
        ' CompIsSelfComp is NULL never match any isExport value.
        Return sSQL
    End Function

    ''' <summary>
    ''' Returns the filer's Id and its entity Id only when that entity's CompIsSelfComp equals
    ''' isExport. Otherwise the result is empty, even if the filer exists.
    ''' </summary>
    Public Shared Function GetSinglePayerToExport(filerId As Integer, isExport As Integer) As String

        ' The flag is tested on the filer's own entity here, while GetRecipientsOfPayersToExport
        ' tests each recipient's entity. A filer whose entity row is missing, or whose flag is
        ' NULL, returns nothing for any isExport.
        Dim sSQL As String = "SELECT Filer.Id AS COMPFEDID, FilerEntity.Id as Id 
                FROM BusinessEntity AS FilerEntity 
                INNER JOIN Filer ON Filer.FilerEntityId = FilerEntity.Id 
                WHERE Filer.Id = " & filerId & " AND FilerEntity.CompIsSelfComp = " & isExport

        ' With filerId = 12 and isExport = 1, the clause reads WHERE Filer.Id = 12 AND
        ' FilerEntity.CompIsSelfComp = 1. An empty result can mean either that no such filer
        ' exists or that its flag did not match, and the query alone does not tell these two cases
        ' apart.
        Return sSQL
    End Function
#End Region



End Class
