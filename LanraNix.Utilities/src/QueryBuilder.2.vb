Partial Public Class QueryBuilder
#Region "All States For Pub 1220"

    ''' <summary>
    ''' Returns three statements in one string, so the executing call has to accept a
    ''' multi-statement script. The first update does not change which rows the delete removes,
    ''' because a NULL IsDelete never equals '1'. It only leaves the surviving rows holding ''
    ''' instead of NULL. Rows removed by the delete are not brought back by a later run.
    ''' </summary>
    Public Shared Function UpdateCountryList() As String
        ' Null IsDelete values become '' first, then rows marked '1' are deleted. The rename only
        ' touches a row with the long name, so a second run changes nothing.
        Return "UPDATE lkupCountry SET IsDelete = '' WHERE IsDelete is null;
                Delete From lkupCountry where IsDelete = '1';
                UPDATE lkupCountry SET Name = 'CHRISTMAS ISLAND' WHERE Name = 'CHRISTMAS ISLAND (INDIAN OCEAN)';"
    End Function

    ''' <summary>
    ''' Fails with a no-such-column error when StateCode lacks Status, the column
    ''' CreateNewStateIdTable adds.
    ''' </summary>
    Public Shared Function CheckStateIdStatus() As String
        ' The select succeeds even when StateCode has no rows. Only an error, not an empty result,
        ' marks a table without Status.
        Return "Select Status from StateCode;"
    End Function

    ''' <summary>
    ''' The drop empties StateCode, so UpdateTaxTableWithStateId copies nothing from a freshly
    ''' recreated table. State IDs reach the form tables only after StateCode is filled again. DROP
    ''' TABLE StateCode has no IF EXISTS, so the script errors when that table is missing. The
    ''' temp-table drop at the end succeeds whether or not its table exists.
    ''' </summary>
    Public Shared Function CreateNewStateIdTable() As String
        ' Drops StateCode with all its rows and recreates it empty, now with a Status column, so
        ' every stored state ID is gone afterwards. Foreign keys are off around the drop and
        ' create.
        Return "PRAGMA foreign_keys = 0;
				DROP TABLE StateCode;
				CREATE TABLE StateCode (
					Id        INTEGER    PRIMARY KEY AUTOINCREMENT NOT NULL,
					StateCode NCHAR (2)  COLLATE NOCASE,
					StateID   NCHAR (20) COLLATE NOCASE,
					FilerID   INT,
					Status   NCHAR (10) COLLATE NOCASE);
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 1;"
    End Function

    ''' <summary>
    ''' Seventeen UPDATE statements cover nine tables, two per table except IrsFormDataW2g, which
    ''' has one. The column names differ by table. IrsFormData1099Misc writes PayerStateCode01/02
    ''' from StateCode01/02, IrsFormDataW2 writes StateId1/2 from StateCode1/2, and IrsFormDataW2g
    ''' writes StateId from StateName. The rest write StateIdNo1/2 from State1/State2. A row whose
    ''' state column is NULL never matches, so its ID column keeps its value. Example: a 1099-INT
    ''' row with RecipientIrsFormDataId 7 and State1 'ny' takes the StateId of the StateCode row
    ''' with FilerId 7 and StateCode 'NY'.
    ''' </summary>
    Public Shared Function UpdateTaxTableWithStateId() As String
        ' Each statement copies StateCode.StateId into a form's state-ID column. It does this
        ' where the row's RecipientIrsFormDataId equals StateCode.FilerId and the state code
        ' matches. The WHERE EXISTS guard leaves rows without a match untouched; without it, the
        ' subquery would set them to NULL. The comparison uses the NOCASE collation of
        ' StateCode.StateCode, so 'ca' matches 'CA'. If StateCode holds several rows for one
        ' FilerId and state, the scalar subquery takes only one of them. Running the script again
        ' gives the same result.
        Return "UPDATE IrsFormData1099b SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099b.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099b.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099b.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099b.State1);
 
			  UPDATE IrsFormData1099b SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099b.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099b.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099b.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099b.State2);


			  UPDATE IrsFormData1099Div SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099Div.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099Div.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099Div.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099Div.State1);
 
			  UPDATE IrsFormData1099Div SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099Div.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099Div.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099Div.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099Div.State2);


			  UPDATE IrsFormData1099G SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099G.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099G.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099G.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099G.State1);
 
			  UPDATE IrsFormData1099G SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099G.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099G.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099G.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099G.State2);


			  UPDATE IrsFormData1099INT SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099INT.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099INT.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099INT.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099INT.State1);
 
			  UPDATE IrsFormData1099INT SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099INT.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099INT.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099INT.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099INT.State2);


			  UPDATE IrsFormData1099Misc SET PayerStateCode01 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099Misc.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099Misc.StateCode01)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099Misc.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099Misc.StateCode01);
 
			  UPDATE IrsFormData1099Misc SET PayerStateCode02 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099Misc.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099Misc.StateCode02)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099Misc.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099Misc.StateCode02);


			  UPDATE IrsFormData1099OID SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099OID.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099OID.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099OID.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099OID.State1);
 
			  UPDATE IrsFormData1099OID SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099OID.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099OID.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099OID.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099OID.State2);


			  UPDATE IrsFormData1099R SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099R.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099R.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099R.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099R.State1);
 
			  UPDATE IrsFormData1099R SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099R.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099R.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099R.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099R.State2);

			   
			  UPDATE IrsFormDataW2 SET StateId1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormDataW2.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormDataW2.StateCode1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormDataW2.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormDataW2.StateCode1);
 
			  UPDATE IrsFormDataW2 SET StateId2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormDataW2.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormDataW2.StateCode2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormDataW2.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormDataW2.StateCode2);


			  UPDATE IrsFormDataW2g SET StateId = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormDataW2g.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormDataW2g.StateName)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormDataW2g.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormDataW2g.StateName);"
    End Function
#End Region
    ''' <summary>
    ''' formType maps to a table only for the six listed strings. recipientId is written into the
    ''' SQL text as a plain integer, without quotes.
    ''' </summary>
    Public Shared Function GetFormTypeByRecipient(ByRef recipientId As Integer, ByRef formType As String) As String
        ' Neither ByRef argument is assigned here, so the caller's variables come back unchanged.
        ' tableName starts empty, so a formType outside the six cases leaves nothing to put after
        ' FROM.
        Dim tableName As String = String.Empty
        Select Case formType
            Case "1099-Q"
                tableName = "IrsFormData1099Q"
            Case "1099-G"
                tableName = "IrsFormData1099G"
            Case "5498-Esa"
                tableName = "IrsFormData5498Esa"
            Case "5498-Sa"
                tableName = "IrsFormData5498Sa"
            Case "1095-B"
                tableName = "IrsFormData1095B"
            Case "1095-C"
                tableName = "IrsFormData1095C"
        End Select
        ' Example: recipientId 42 with formType "1095-B" gives "select * FROM IrsFormData1095B
        ' WHERE RecipientId = 42". An unlisted formType gives "select * FROM  WHERE RecipientId =
        ' 42", which names no table. The & operator turns the integer into its decimal text, so -5
        ' appears as -5. The filter is on RecipientId, the same column the ...DataForAll joins
        ' use, not RecipientIrsFormDataId.
        Return "select * FROM " & tableName & " WHERE RecipientId = " & recipientId
    End Function
#Region "1098 (Mortgage Interest Statement)"
    ''' <summary>
    ''' Fails with a no-such-column error until CreateTable1098 has added AcquisitionDate.
    ''' </summary>
    Public Shared Function Check1098Table() As String
        ' As with the other check queries, zero rows still counts as success; only the missing
        ' column raises an error.
        Return "Select AcquisitionDate from IrsFormData1098;"
    End Function

    ''' <summary>
    ''' The new column is declared DATE, which SQLite gives NUMERIC affinity, so text such as
    ''' '2020-01-05' is stored as that text, not as a separate date type. Run it only while
    ''' Check1098Table fails, since a second run errors on the existing column.
    ''' </summary>
    Public Shared Function CreateTable1098() As String
        ' ADD COLUMN fails if AcquisitionDate already exists. Existing rows get NULL in the new
        ' column.
        Return "BEGIN TRANSACTION;
                ALTER TABLE IrsFormData1098 ADD COLUMN AcquisitionDate DATE;
                COMMIT;"
    End Function

    Public Shared Function Get1098DataForAll(ByRef filingMethod As String) As String
        ' Stays empty when neither code matches; appending an empty string leaves the query
        ' unfiltered by IsEFile.
        Dim filingMethodQuery As String = String.Empty
        ' Every ...DataForAll query returns the same five columns. SUM(IfNull(0, 0)) is 0 whenever
        ' at least one form matches, and WithNEC is always 0.
        Dim Query As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtMortgageInterest, 0)) +
                                            SUM(IfNull(frm.AmtPointPaid, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1098 frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        ' The appended clause starts with "and" because it extends the WHERE. No GROUP BY follows,
        ' so all of the filer's selected forms fold into one row.
        If (filingMethod = "0") Then
            ' Code "0" narrows the rows to IsEFile = 1.
            filingMethodQuery = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            ' Code "1" narrows the rows to the opposite flag, IsEFile = 0.
            filingMethodQuery = " and frm.IsEFile = 0 "
        End If
        ' Example: filingMethod "1" ends the text with "WHERE f.Id = @FilerId  and frm.IsEFile = 0
        ' ". When nothing matches, the single row has totalForms 0, while Id and every SUM column
        ' are NULL, because SQLite's SUM over no rows yields NULL. Adding two NULL sums for
        ' TotalAmount gives NULL too.
        Return Query & filingMethodQuery
    End Function

    ''' <summary>
    ''' TotalAmount is the sum of AmtLoanInterest, with NULL counted as 0. Withholding is constant.
    ''' </summary>
    Public Shared Function Get1098EDataForAll(ByRef filingMethod As String) As String
        ' Same filter codes and result shape as Get1098DataForAll; only the joined table and the
        ' summed column change.
        Dim filingMethodQuery As String = String.Empty
        ' Example: forms with AmtLoanInterest 1200.50 and NULL give totalForms 2 and TotalAmount
        ' 1200.50, since IfNull turns the NULL into 0 before summing.
        Dim Query As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtLoanInterest, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1098E frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        ' The comparison is exact string equality, so a value such as " 0" with a leading space
        ' falls through to the unfiltered case.
        If (filingMethod = "0") Then
            filingMethodQuery = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            filingMethodQuery = " and frm.IsEFile = 0 "
        End If
        Return Query & filingMethodQuery
    End Function

    ''' <summary>
    ''' Both amounts are constant, so only totalForms varies.
    ''' </summary>
    Public Shared Function Get1098TDataForAll(ByRef filingMethod As String) As String
        ' The only varying result is totalForms. With filingMethod "0", it counts just the filer's
        ' e-filed 1098-T forms.
        Dim filingMethodQuery As String = String.Empty
        ' The joins need a Recipient row whose FilerId equals @FilerId, so a form whose
        ' RecipientId matches no recipient is not counted.
        Dim Query As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(0, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1098T frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If (filingMethod = "0") Then
            filingMethodQuery = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            filingMethodQuery = " and frm.IsEFile = 0 "
        End If
        ' Example: three matching forms give one row with totalForms 3, FederalIncomeTaxWithheld 0
        ' and TotalAmount 0.
        Return Query & filingMethodQuery
    End Function
#End Region

#Region "1099-A (Acquisitionas or Abandonment of Secured Property)"
    ''' <summary>
    ''' Both amounts are constant, so only totalForms varies.
    ''' </summary>
    Public Shared Function Get1099ADataForAll(ByRef filingMethod As String) As String
        ' Mirrors Get1098TDataForAll, with IrsFormData1099A as the joined table.
        Dim filingMethodQuery As String = String.Empty
        ' f.Id in the single result row equals @FilerId when any form matches and is NULL when
        ' none does.
        Dim Query As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(0, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099A frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If (filingMethod = "0") Then
            filingMethodQuery = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            filingMethodQuery = " and frm.IsEFile = 0 "
        End If
        ' Example: filingMethod "2" matches neither code, so the text ends at "@FilerId " and
        ' counts e-filed and paper forms alike.
        Return Query & filingMethodQuery
    End Function
#End Region

#Region "1099-B (Brokerage and Other Transactions)"
    ''' <summary>
    ''' Fails with a no-such-column error on a table that predates IsQOF, the column
    ''' CreateTable1099B adds.
    ''' </summary>
    Public Shared Function Check1099Btable() As String
        ' A table built by CreateTable1099B passes this check, so the rebuild is needed only while
        ' this select errors.
        Return "Select IsQOF from IrsFormData1099b;"
    End Function

    ''' <summary>
    ''' Rebuilds IrsFormData1099b to add IsQOF in four steps: rename, create, copy, drop. Id is
    ''' copied explicitly, so existing rows keep their Id values. IsQOF is left out of the copy
    ''' list, so every copied row gets its DEFAULT 0. Running this on a table that already has IsQOF
    ''' resets that column to 0 on every row.
    ''' </summary>
    Public Shared Function CreateTable1099B() As String
        Return "PRAGMA foreign_keys=off;
                BEGIN TRANSACTION;
                ALTER TABLE IrsFormData1099b RENAME TO IrsFormData1099b_old;
				CREATE TABLE IrsFormData1099b (
					Id                       INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					RecipientId              INTEGER         NOT NULL,
					IrsForm1096Id            INT,
					RecipientIrsFormDataId   INT,
					AccountNumber            NCHAR(20)      COLLATE NOCASE,
					CUSIP                    NCHAR(20)      COLLATE NOCASE,
					IsFATCA                  BIT             NOT NULL,
					IsSecondTaxIdNoted       BIT             NOT NULL,
					FORM8949Code             NCHAR(1)       COLLATE NOCASE,
					FORM8949CodeDescription  NCHAR(370)     COLLATE NOCASE,
					PropertyDescription      NCHAR(40)      COLLATE NOCASE,
					DateAcquired             DATE            COLLATE NOCASE,
					DateSold                 DATE            COLLATE NOCASE,
					AmtProceeds              DECIMAL(13, 2),
					AmtCost                  DECIMAL (13, 2),
					AmtMarketDiscount        DECIMAL(13, 2),
					AmtWashSales             DECIMAL (13, 2),
					IsShortTerm              BIT             NOT NULL,
					IsLongTerm               BIT             NOT NULL,
					IsOrdinary               BIT             NOT NULL,
					IsIrsReported            BIT             NOT NULL,
					AmtFederalTax            DECIMAL(13, 2),
					IsNoncovered             BIT             NOT NULL,
					IsGrossProceeds          BIT             NOT NULL,
					IsNetProceeds            BIT             NOT NULL,
					IsLossNotAllowed         BIT             NOT NULL,
					AmtCurrentClosedContract DECIMAL(13, 2),
					AmtPriorOpenContract     DECIMAL (13, 2),
					AmtCurrentOpenContract   DECIMAL(13, 2),
					AmtAggregateProfit       DECIMAL (13, 2),
					IsCollectibles           BIT             NOT NULL,
					IsQOF                    BIT             DEFAULT 0,
					AmtBartering             DECIMAL(13, 2),
					State1                   NCHAR (2)       COLLATE NOCASE,
					State2                   NCHAR(2)       COLLATE NOCASE,
					StateIdNo1               NCHAR(20)      COLLATE NOCASE,
					StateIdNo2               NCHAR(20)      COLLATE NOCASE,
					StateTaxWithheld1        DECIMAL(13, 2),
					StateTaxWithheld2        DECIMAL (13, 2),
					IsVoid                   BIT             NOT NULL,
					IsCorrected              BIT             NOT NULL,
					TaxYear                  INT             NOT NULL,
					IsPrinted                BIT             NOT NULL,
					ClientId                 NCHAR(2)       NOT NULL COLLATE NOCASE,
					IsEFile                  BIT             NOT NULL,
					IsFinished               BIT             NOT NULL,
					CONSTRAINT FK_IrsFormData1099BRecipient FOREIGN KEY (RecipientId)
					REFERENCES Recipient(Id) ON DELETE NO ACTION
											  ON UPDATE NO ACTION);
				INSERT INTO IrsFormData1099b (Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, CUSIP,
					IsFATCA, IsSecondTaxIdNoted, FORM8949Code, FORM8949CodeDescription, PropertyDescription, DateAcquired,
					DateSold, AmtProceeds, AmtCost, AmtMarketDiscount, AmtWashSales, IsShortTerm, IsLongTerm,
					IsOrdinary, IsIrsReported, AmtFederalTax, IsNoncovered, IsGrossProceeds, IsNetProceeds, IsLossNotAllowed,
					AmtCurrentClosedContract, AmtPriorOpenContract, AmtCurrentOpenContract, AmtAggregateProfit, IsCollectibles,
					AmtBartering, State1, State2, StateIdNo1, StateIdNo2, StateTaxWithheld1, StateTaxWithheld2,
					IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
				SELECT Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, CUSIP, IsFATCA, IsSecondTaxIdNoted,
                    FORM8949Code, FORM8949CodeDescription, PropertyDescription, DateAcquired, DateSold, AmtProceeds, AmtCost,
					AmtMarketDiscount, AmtWashSales, IsShortTerm, IsLongTerm, IsOrdinary, IsIrsReported, AmtFederalTax,
					IsNoncovered, IsGrossProceeds, IsNetProceeds, IsLossNotAllowed, AmtCurrentClosedContract, AmtPriorOpenContract,
					AmtCurrentOpenContract, AmtAggregateProfit, IsCollectibles, AmtBartering,
					State1, State2, StateIdNo1, StateIdNo2, StateTaxWithheld1, StateTaxWithheld2,
					IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished
				FROM IrsFormData1099b_old;
				DROP TABLE IrsFormData1099b_old;
				COMMIT;
				PRAGMA foreign_keys=on;"
    End Function

    ''' <summary>
    ''' Withholding comes from AmtFederalTax. TotalAmount is proceeds plus bartering, for example
    ''' 2000.00 + 150.00 = 2150.00. NULL is treated as 0 per form.
    ''' </summary>
    Public Shared Function Get1099BDataForAll(ByRef filingMethod As String) As String
        ' The filter codes behave as in the other ...DataForAll builders: "0" for e-filed, "1" for
        ' the rest, anything else for both.
        Dim filingMethodQuery As String = String.Empty
        ' The join names IrsFormData1099B while CreateTable1099B creates IrsFormData1099b. SQLite
        ' table names are case-insensitive, so both refer to the same table. Withholding example:
        ' forms with AmtFederalTax 100.00 and NULL give 100.00.
        Dim Query As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtProceeds, 0)) + 
                                            SUM(IfNull(frm.AmtBartering, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099B frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If (filingMethod = "0") Then
            filingMethodQuery = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            filingMethodQuery = " and frm.IsEFile = 0 "
        End If
        ' The returned text still needs @FilerId bound before it can run.
        Return Query & filingMethodQuery
    End Function
#End Region

#Region "1099-C (Cancellation of Debt)"
    ''' <summary>
    ''' TotalAmount is the sum of AmtDebt. Withholding is constant.
    ''' </summary>
    Public Shared Function Get1099CDataForAll(ByRef filingMethod As String) As String
        ' Example: two forms with AmtDebt 5000.00 and 750.00 give totalForms 2 and TotalAmount
        ' 5750.00.
        Dim filingMethodQuery As String = String.Empty
        ' The filingMethod clause appended below refers to the frm alias defined in this text, so
        ' the alias must stay frm if the join changes.
        Dim Query As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtDebt, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099C frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If (filingMethod = "0") Then
            filingMethodQuery = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            filingMethodQuery = " and frm.IsEFile = 0 "
        End If
        Return Query & filingMethodQuery
    End Function
#End Region

#Region "1099-CAP (Changes in Corporate Control and Capital Structure)"
    ''' <summary>
    ''' TotalAmount is the sum of AmtAggregate. Withholding is constant.
    ''' </summary>
    Public Shared Function Get1099CapDataForAll(ByRef filingMethod As String) As String
        ' Example: forms with AmtAggregate 10000.00, NULL and 2500.00 give totalForms 3 and
        ' TotalAmount 12500.00.
        Dim filingMethodQuery As String = String.Empty
        Dim Query As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtAggregate, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099CAP frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If (filingMethod = "0") Then
            filingMethodQuery = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            filingMethodQuery = " and frm.IsEFile = 0 "
        End If
        ' With filingMethod "0", the returned text ends in "and frm.IsEFile = 1 ", so only e-filed
        ' 1099-CAP forms are counted and summed.
        Return Query & filingMethodQuery
    End Function
#End Region

#Region "1099-DIV (Dividends and Distributions)"
    ''' <summary>
    ''' TotalAmount adds six amount columns per form, each NULL read as 0. Withholding comes from
    ''' AmtFederalTax.
    ''' </summary>
    Public Shared Function Get1099DivDataForAll(ByRef filingMethod As String) As String
        ' Each of the six columns is summed separately over the filer's forms, and the six sums
        ' are then added. Example: one form with AmtTotalDividends 800.00 and AmtExemptInterest
        ' 200.00, its other amounts NULL, plus a second form with only AmtTotalCapital 50.00,
        ' gives TotalAmount 1050.00.
        Dim filingMethodQuery As String = String.Empty
        ' If no form matches, every SUM is NULL and so is their total, not 0.
        Dim Query As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtTotalDividends, 0)) +
                                            SUM(IfNull(frm.AmtTotalCapital, 0)) +
                                            SUM(IfNull(frm.AmtNonDividend, 0)) +
                                            SUM(IfNull(frm.AmtCashLiquidation, 0)) +
                                            SUM(IfNull(frm.AmtNonCashLiquidation, 0)) +
                                            SUM(IfNull(frm.AmtExemptInterest, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099Div frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If (filingMethod = "0") Then
            filingMethodQuery = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            filingMethodQuery = " and frm.IsEFile = 0 "
        End If
        Return Query & filingMethodQuery
    End Function
#End Region

#Region "1099-G (Certain Government Payments)"
    ''' <summary>
    ''' Fails with a no-such-column error until CreateTable1099G has added IsSecondTaxIdNoted.
    ''' </summary>
    Public Shared Function Check1099Gtable() As String
        ' Adding IsSecondTaxIdNoted is all CreateTable1099G does, so passing this check means that
        ' script has already run.
        Return "Select IsSecondTaxIdNoted from IrsFormData1099G;"
    End Function

    ''' <summary>
    ''' Unlike the column CreateTable1098 adds, this one has a DEFAULT, so rows inserted later
    ''' without a value for it also read 0.
    ''' </summary>
    Public Shared Function CreateTable1099G() As String
        ' ADD COLUMN fails if the column already exists. DEFAULT 0 makes existing rows read 0
        ' rather than NULL.
        Return "BEGIN TRANSACTION;
                ALTER TABLE IrsFormData1099G ADD COLUMN IsSecondTaxIdNoted BIT DEFAULT 0;
                COMMIT;"
    End Function

    ''' <summary>
    ''' Only withholding is summed, from AmtFederalTax. TotalAmount is constant.
    ''' </summary>
    Public Shared Function Get1099GDataForAll(ByRef filingMethod As String) As String
        ' Withholding example: forms with AmtFederalTax 120.00 and 80.00 give 200.00, while no
        ' matching forms give NULL.
        Dim filingMethodQuery As String = String.Empty
        ' Same joins as the other ...DataForAll queries, ending at IrsFormData1099G, the table
        ' CreateTable1099G alters.
        Dim Query As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(0, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099G frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If (filingMethod = "0") Then
            filingMethodQuery = " and frm.IsEFile = 1 "
        ElseIf (filingMethod = "1") Then
            filingMethodQuery = " and frm.IsEFile = 0 "
        End If
        Return Query & filingMethodQuery
    End Function
#End Region

End Class
