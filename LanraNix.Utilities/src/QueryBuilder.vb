' Builds SQL text for a SQLite database: each shared function only returns a script string and
' executes nothing itself. Most functions come in pairs, a SELECT that names a column or table and
' fails when it is absent, next to a script that adds that column or table, alongside scripts that
' seed or update rows. The column-adding scripts rebuild a table through a temporary copy: copy,
' drop, recreate with the extra column, copy back with a fixed value, drop the copy. Nothing here
' records which scripts have run, so order and repetition are up to the caller.
Partial Public Class QueryBuilder

    ''' <summary>
    ''' Adds a three-character flag column. SQLite fills every existing row with the DEFAULT, so old
    ''' keys read 'NO' at once without an UPDATE.
    ''' </summary>
    Public Shared Function AddQaColumn() As String
        ' ADD COLUMN raises an error when the column already exists, so this must run only against
        ' a table that lacks IsAvailableQA.
        Dim script1 As String = "BEGIN TRANSACTION;
                ALTER TABLE SoftwareProductKey ADD COLUMN IsAvailableQA NCHAR(3) DEFAULT 'NO';
                COMMIT;"

        Return script1
    End Function

    ''' <summary>
    ''' Seeds keys with Ids 30 to 36 in one transaction. Each row can be re-run without adding a
    ''' copy of itself.
    ''' </summary>
    Public Shared Function InsertNewProductKeys() As String
        ' Each INSERT ... SELECT ... WHERE NOT EXISTS inserts only when no row matches that Id,
        ' CodeNumber, PartnerName and SoftwareTitle. For example, a first run inserts all seven
        ' rows, and a second run finds every match and inserts none. PartnerSite is not part of
        ' the check.
        Dim script1 As String = "BEGIN TRANSACTION;
                Insert Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle) 
                    SELECT 30, '5290 2730 CC19', 'PartnerAlpha', 'partneralpha.filing.example', 'TFP'  
                    WHERE NOT EXISTS(SELECT 1 FROM SoftwareProductKey 
                    WHERE Id = 30 AND CodeNumber = '5290 2730 CC19' AND PartnerName = 'PartnerAlpha' AND SoftwareTitle = 'TFP');
                Insert Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle) 
                    SELECT 31, '5290 2730 BS19', 'PartnerBravo', 'partnerbravo.filing.example', 'TFP'  
                    WHERE NOT EXISTS(SELECT 1 FROM SoftwareProductKey 
                    WHERE Id = 31 AND CodeNumber = '5290 2730 BS19' AND PartnerName = 'PartnerBravo' AND SoftwareTitle = 'TFP');
                Insert Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle) 
                    SELECT 32, '5290 2730 TR19', 'PartnerCharlie', 'partnercharlie.filing.example', 'TFP'  
                    WHERE NOT EXISTS(SELECT 1 FROM SoftwareProductKey 
                    WHERE Id = 32 AND CodeNumber = '5290 2730 TR19' AND PartnerName = 'PartnerCharlie' AND SoftwareTitle = 'TFP');
                Insert Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle) 
                    SELECT 33, '4877 2019 TEST', 'ACA Testsite', 'testsite.filing.example', 'ACA'  
                    WHERE NOT EXISTS(SELECT 1 FROM SoftwareProductKey 
                    WHERE Id = 33 AND CodeNumber = '4877 2019 TEST' AND PartnerName = 'ACA Testsite' AND SoftwareTitle = 'ACA');
                Insert Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle) 
                    SELECT 34, '5290 2019 TEST', 'TFP Testsite', 'testsite.filing.example', 'TFP'  
                    WHERE NOT EXISTS(SELECT 1 FROM SoftwareProductKey 
                    WHERE Id = 34 AND CodeNumber = '5290 2019 TEST' AND PartnerName = 'TFP Testsite' AND SoftwareTitle = 'TFP');
                Insert Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle) 
                    SELECT 35, '2233 2019 TEST', 'LaserLink Testsite', 'testsite.filing.example', 'LSL'  
                    WHERE NOT EXISTS(SELECT 1 FROM SoftwareProductKey 
                    WHERE Id = 35 AND CodeNumber = '2233 2019 TEST' AND PartnerName = 'LaserLink Testsite' AND SoftwareTitle = 'LSL');
                Insert Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle) 
                    SELECT 36, '2234 2019 TEST', 'LaserLink XL Testsite', 'testsite.filing.example', 'LSL'  
                    WHERE NOT EXISTS(SELECT 1 FROM SoftwareProductKey 
                    WHERE Id = 36 AND CodeNumber = '2234 2019 TEST' AND PartnerName = 'LaserLink XL Testsite' AND SoftwareTitle = 'LSL');
                COMMIT;"

        Return script1
    End Function

    ''' <summary>
    ''' Works as a column probe: SQLite rejects the statement when Setting has no TitleVersion
    ''' column. When the column exists, the statement succeeds, even with zero rows.
    ''' </summary>
    Public Shared Function IsExistedVersion() As String
        Return "Select TitleVersion from Setting;"
    End Function

    ''' <summary>
    ''' Adds TitleVersion to Setting by rebuilding the table rather than using ALTER TABLE.
    ''' </summary>
    Public Shared Function CreateTitleVersionInSetting() As String
        ' Foreign keys are switched off around the drop and recreate so that removing Setting does
        ' not trip references to it. The copy-back names the five old columns explicitly, so the
        ' old table must have them, and any other old columns are dropped. Every copied row gets
        ' the same fixed TitleVersion literal.
        Dim script1 As String = "BEGIN TRANSACTION;
			PRAGMA foreign_keys = 0;
			CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM Setting;
			DROP TABLE Setting;
			CREATE TABLE Setting (
				Id                         INTEGER       PRIMARY KEY NOT NULL,
				SoftwareId                 INT,
				SoftwareTitle              VARCHAR (50)  COLLATE NOCASE,
				PriorVersion_DirectoryName VARCHAR (300) COLLATE NOCASE,
				Status                     VARCHAR (20)  COLLATE NOCASE,
				TitleVersion               VARCHAR (10)  COLLATE NOCASE);
			INSERT INTO Setting (Id, SoftwareId, SoftwareTitle, PriorVersion_DirectoryName, Status, TitleVersion)
								SELECT Id, SoftwareId, SoftwareTitle, PriorVersion_DirectoryName, Status, '19.1.0.1'
								  FROM sqlitestudio_temp_table;
			DROP TABLE sqlitestudio_temp_table;
			PRAGMA foreign_keys = 1;
			COMMIT;"

        Return script1
    End Function

    ''' <summary>
    ''' The version argument is only read, never assigned, despite being ByRef.
    ''' </summary>
    Public Shared Function UpdateTitleVersion(ByRef version As String) As String
        ' Doubling each single quote keeps the value inside the SQL literal. For example, 1'2
        ' becomes '1''2'. There is no WHERE clause, so every row in Setting receives the same
        ' version.
        Return "UPDATE Setting SET TitleVersion = '" + Replace(version, "'", "''") + "';"
    End Function

    ''' <summary>
    ''' Column probe for Preparer.OptionToEfile: the statement fails when the column is missing.
    ''' </summary>
    Public Shared Function IsExistedOptionToEfile() As String
        Return "Select OptionToEfile from Preparer;"
    End Function

    ''' <summary>
    ''' Rebuilds Preparer with an added OptionToEfile column, using the same copy, drop, recreate
    ''' and copy-back sequence as the Setting rebuild.
    ''' </summary>
    Public Shared Function CreateOptionToEfilePreparer() As String
        ' A temporary table left by an earlier interrupted run is dropped first, so CREATE TABLE
        ' ... AS SELECT does not fail on it. The copy-back lists every old column by name, so the
        ' old Preparer must have all of them. Explicit Id values keep existing row identities
        ' despite AUTOINCREMENT. ProductKey is NOT NULL in the new table, so an old row with a
        ' null key makes the INSERT fail. Each copied row gets 'NotNow' as its OptionToEfile.
        Dim script As String = "BEGIN TRANSACTION;
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
                PRAGMA foreign_keys = 0;
                CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM Preparer;
                DROP TABLE Preparer;
                CREATE TABLE Preparer (
                    Id                INTEGER       PRIMARY KEY AUTOINCREMENT NOT NULL,
                    PreparerEntityId  INT,
                    ProductKey        VARCHAR (14)  NOT NULL COLLATE NOCASE,
                    SoftwareTitle     VARCHAR (50)  COLLATE NOCASE,
                    ProductName       VARCHAR (4)   COLLATE NOCASE,
                    PreparerFirstName VARCHAR (50)  COLLATE NOCASE,
                    PreparerLastName  VARCHAR (50)  COLLATE NOCASE,
                    PreparerName2     VARCHAR (50)  COLLATE NOCASE,
                    PreparerAddress1  VARCHAR (50)  COLLATE NOCASE,
                    PreparerAddress2  VARCHAR (50)  COLLATE NOCASE,
                    PreparerCity      VARCHAR (50)  COLLATE NOCASE,
                    PreparerState     VARCHAR (2)   COLLATE NOCASE,
                    PreparerZipCode   VARCHAR (10)  COLLATE NOCASE,
                    PreparerPhone     VARCHAR (15)  COLLATE NOCASE,
                    PreparerPhoneExt  VARCHAR (10)  COLLATE NOCASE,
                    PreparerFax       VARCHAR (15)  COLLATE NOCASE,
                    PreparerEmail     VARCHAR (50)  COLLATE NOCASE,
                    UserId            VARCHAR (40)  COLLATE NOCASE,
                    PartnerWebsite    VARCHAR (200) COLLATE NOCASE,
                    IsAccountCreated  BIT,
                    hasTutorials      BIT,
                    IsEfileGuide      BIT,
                    IsTestPrint       BIT,
                    showEFileMessage  BIT,
                    isCorrectMessage  BIT,
                    IsEfilePromoted   BIT,
                    IsRegistered      BIT,
                    InstallGuid       VARCHAR (50)  COLLATE NOCASE,
                    IsUsed            BIT,
                    ErrorLink         VARCHAR (200) COLLATE NOCASE,
                    IsEfilePopUp      BIT,
                    OptionToEfile     VARCHAR (10)  COLLATE NOCASE);

            INSERT INTO Preparer (Id, PreparerEntityId, ProductKey, SoftwareTitle, ProductName,
                         PreparerFirstName, PreparerLastName, PreparerName2, PreparerAddress1, PreparerAddress2,
                         PreparerCity, PreparerState, PreparerZipCode, PreparerPhone, PreparerPhoneExt, PreparerFax, PreparerEmail,
                         UserId, PartnerWebsite, IsAccountCreated, hasTutorials, IsEfileGuide, IsTestPrint, showEFileMessage,
                         isCorrectMessage, IsEfilePromoted, IsRegistered, InstallGuid, IsUsed, ErrorLink, IsEfilePopUp, OptionToEfile)
            SELECT Id, PreparerEntityId, ProductKey, SoftwareTitle, ProductName, PreparerFirstName, PreparerLastName, PreparerName2,
                            PreparerAddress1, PreparerAddress2, PreparerCity, PreparerState, PreparerZipCode, PreparerPhone,
                            PreparerPhoneExt, PreparerFax, PreparerEmail, UserId, PartnerWebsite, IsAccountCreated, hasTutorials,
                            IsEfileGuide, IsTestPrint, showEFileMessage, isCorrectMessage, IsEfilePromoted, IsRegistered,
                            InstallGuid, IsUsed, ErrorLink, IsEfilePopUp, 'NotNow' FROM sqlitestudio_temp_table;
            DROP TABLE IF EXISTS sqlitestudio_temp_table;
            PRAGMA foreign_keys = 1;
			COMMIT;"
        Return script
    End Function

    ''' <summary>
    ''' Table probe: the statement errors when FilingDeadlines does not exist.
    ''' </summary>
    Public Shared Function CheckDeadlineTable() As String
        Return "Select * from FilingDeadlines;"
    End Function

    ''' <summary>
    ''' Overwrites deadline text per form type. Some values keep trailing asterisks as part of the
    ''' stored text.
    ''' </summary>
    Public Shared Function UpdateIrsDueDates() As String
        ' These are plain UPDATEs with no transaction wrapper. A FormType with no row changes
        ' nothing, and a statement that has already run leaves the same values when run again. The
        ' string holds many statements, so it has to be run as a multi-statement batch for all of
        ' them to apply. 1099-G is set twice to the same value.
        Dim script As String = "UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1094-B';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1094-C';
                UPDATE FilingDeadlines SET RecipientCopy = 'March 2', ElectronicFiling = 'March 31' WHERE FormType = '1095-B';
                UPDATE FilingDeadlines SET RecipientCopy = 'March 2', ElectronicFiling = 'March 31' WHERE FormType = '1095-C';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1096';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1098';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1098-E';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1098-T';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1099-A';
                UPDATE FilingDeadlines SET RecipientCopy = 'February 15**', ElectronicFiling = 'March 31' WHERE FormType = '1099-B';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1099-C';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1099-CAP';
                UPDATE FilingDeadlines SET RecipientCopy = 'January 31**', ElectronicFiling = 'March 31' WHERE FormType = '1099-DIV';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1099-G';
                UPDATE FilingDeadlines SET RecipientCopy = 'January 31**', ElectronicFiling = 'March 31' WHERE FormType = '1099-INT';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1099-LTC';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1099-G';
                UPDATE FilingDeadlines SET PaperFiling = 'February 28*', ElectronicFiling = 'January 31**' WHERE FormType = '1099-MISC';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1099-OID';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1099-PATR';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1099-Q';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1099-R';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1099-S';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '1099-SA';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '3921';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = '3922';
                UPDATE FilingDeadlines SET ElectronicFiling = 'March 31' WHERE FormType = 'W-2G';"
        Return script
    End Function

    ''' <summary>
    ''' Inserts a single key with Id 29.
    ''' </summary>
    Public Shared Function InsertNewKey() As String
        ' A bare VALUES insert with no NOT EXISTS guard, unlike InsertNewProductKeys. Each run
        ' attempts the insert again, and the outcome then depends on the table's constraints on
        ' Id.
        Dim script As String = "Insert Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle) VALUES (29, '5290 2730 TV19', 'PartnerDelta brand', 'partnerdelta.filing.example', 'TFP');"
        Return script
    End Function

    ''' <summary>
    ''' Table probe: the statement errors when TopDomainList does not exist.
    ''' </summary>
    Public Shared Function ChecktopDomainTable() As String
        Return "Select * from TopDomainList;"
    End Function

    ''' <summary>
    ''' Creates TopDomainList from scratch.
    ''' </summary>
    Public Shared Function CreateTopDomainListTable() As String
        ' DROP TABLE IF EXISTS on TopDomainList discards any rows already there, so running this
        ' script again always leaves an empty table. AUTOINCREMENT means new Ids are never reused
        ' after deletes.
        Dim script As String = "BEGIN TRANSACTION;
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
                PRAGMA foreign_keys = 0;
                DROP TABLE IF EXISTS TopDomainList;
				CREATE TABLE TopDomainList (
					Id        INTEGER      PRIMARY KEY AUTOINCREMENT NOT NULL,
					Domain    VARCHAR (25),
					Other     VARCHAR (20));
				COMMIT;"
        Return script
    End Function

End Class
