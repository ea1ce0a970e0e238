Partial Public Class QueryBuilder
#Region "Payers, recipients and their state ids"

    ''' <summary>
    ''' A payer is a Filer row and its BusinessEntity row; FilerId is the Filer's Id and Id the
    ''' entity's. Every column of the entity comes along, so a payer reads back whole.
    ''' </summary>
    Public Shared Function GetFilers() As String
        Return "SELECT Filer.Id AS FilerId, BusinessEntity.* FROM Filer
                INNER JOIN BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id
                ORDER BY BusinessEntity.EntityName1, Filer.Id;"
    End Function

    ''' <summary>Takes @FilerId.</summary>
    Public Shared Function GetFilerById() As String
        Return "SELECT Filer.Id AS FilerId, BusinessEntity.* FROM Filer
                INNER JOIN BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id
                WHERE Filer.Id = @FilerId;"
    End Function

    ''' <summary>The recipients of one payer (@FilerId); RecipientId is the Recipient's Id and Id the entity's.</summary>
    Public Shared Function GetRecipientsByFiler() As String
        Return "SELECT Recipient.Id AS RecipientId, Recipient.FilerId, BusinessEntity.* FROM Recipient
                INNER JOIN BusinessEntity ON Recipient.RecipientEntityId = BusinessEntity.Id
                WHERE Recipient.FilerId = @FilerId
                ORDER BY BusinessEntity.PersNameLast, BusinessEntity.EntityName2, Recipient.Id;"
    End Function

    ''' <summary>Takes @RecipientId.</summary>
    Public Shared Function GetRecipientById() As String
        Return "SELECT Recipient.Id AS RecipientId, Recipient.FilerId, BusinessEntity.* FROM Recipient
                INNER JOIN BusinessEntity ON Recipient.RecipientEntityId = BusinessEntity.Id
                WHERE Recipient.Id = @RecipientId;"
    End Function

    ''' <summary>
    ''' The entity's columns as parameters, for InsertFiler, InsertRecipient and UpdateBusinessEntity.
    ''' A new entity is not exported yet (CompIsSelfComp = 0, see GetPayersToExport).
    ''' </summary>
    Private Const EntityColumns As String = "TaxId, IsTaxIdSsn, EntityName1, EntityName2, PersNameFirst, PersNameMiddle,
                PersNameLast, PersNameSuffix, AddressStreetLine1, AddressStreetLine2, AddressCity, AddressStateOrProvince,
                AddressCountryCode, AddressPostalCode, Phone, EMail, CompContactName, CompContactEmail, CompKindOfPayer,
                CompKindOfEmployer, CompIsSelfComp"
    Private Const EntityValues As String = "@TaxId, @IsTaxIdSsn, @EntityName1, @EntityName2, @PersNameFirst, @PersNameMiddle,
                @PersNameLast, @PersNameSuffix, @AddressStreetLine1, @AddressStreetLine2, @AddressCity, @AddressStateOrProvince,
                @AddressCountryCode, @AddressPostalCode, @Phone, @EMail, @CompContactName, @CompContactEmail, @CompKindOfPayer,
                @CompKindOfEmployer, 0"

    ''' <summary>Inserts the entity and its Filer row; the scalar result is the new Filer Id.</summary>
    Public Shared Function InsertFiler() As String
        Return "INSERT INTO BusinessEntity (" & EntityColumns & ") VALUES (" & EntityValues & ");
                INSERT INTO Filer (FilerEntityId) VALUES (last_insert_rowid());
                SELECT last_insert_rowid();"
    End Function

    ''' <summary>Inserts the entity and its Recipient row under @FilerId; the scalar result is the new Recipient Id.</summary>
    Public Shared Function InsertRecipient() As String
        Return "INSERT INTO BusinessEntity (" & EntityColumns & ") VALUES (" & EntityValues & ");
                INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (@FilerId, last_insert_rowid());
                SELECT last_insert_rowid();"
    End Function

    ''' <summary>Writes the entity's columns to the BusinessEntity row @Id.</summary>
    Public Shared Function UpdateBusinessEntity() As String
        Return "UPDATE BusinessEntity SET TaxId = @TaxId, IsTaxIdSsn = @IsTaxIdSsn, EntityName1 = @EntityName1,
                EntityName2 = @EntityName2, PersNameFirst = @PersNameFirst, PersNameMiddle = @PersNameMiddle,
                PersNameLast = @PersNameLast, PersNameSuffix = @PersNameSuffix, AddressStreetLine1 = @AddressStreetLine1,
                AddressStreetLine2 = @AddressStreetLine2, AddressCity = @AddressCity,
                AddressStateOrProvince = @AddressStateOrProvince, AddressCountryCode = @AddressCountryCode,
                AddressPostalCode = @AddressPostalCode, Phone = @Phone, EMail = @EMail, CompContactName = @CompContactName,
                CompContactEmail = @CompContactEmail, CompKindOfPayer = @CompKindOfPayer, CompKindOfEmployer = @CompKindOfEmployer
                WHERE Id = @Id;"
    End Function

    ''' <summary>Deletes the Recipient row @RecipientId and its entity.</summary>
    Public Shared Function DeleteRecipient() As String
        Return "DELETE FROM BusinessEntity WHERE Id IN (SELECT RecipientEntityId FROM Recipient WHERE Id = @RecipientId);
                DELETE FROM Recipient WHERE Id = @RecipientId;"
    End Function

    ''' <summary>Deletes the payer @FilerId with its recipients, their entities and its state ids.</summary>
    Public Shared Function DeleteFiler() As String
        Return "DELETE FROM BusinessEntity WHERE Id IN (SELECT RecipientEntityId FROM Recipient WHERE FilerId = @FilerId);
                DELETE FROM Recipient WHERE FilerId = @FilerId;
                DELETE FROM StateCode WHERE FilerID = @FilerId;
                DELETE FROM BusinessEntity WHERE Id IN (SELECT FilerEntityId FROM Filer WHERE Id = @FilerId);
                DELETE FROM Filer WHERE Id = @FilerId;"
    End Function

    ''' <summary>The payer's (@FilerId) state id for @StateCode; the column is NOCASE, so 'ca' finds 'CA'.</summary>
    Public Shared Function GetStateByStateCode() As String
        Return "SELECT Id, StateCode, StateID, FilerID FROM StateCode WHERE StateCode = @StateCode AND FilerID = @FilerId ORDER BY Id;"
    End Function

    ''' <summary>All state ids of the payer @FilerId.</summary>
    Public Shared Function GetStateIdsByFiler() As String
        Return "SELECT Id, StateCode, StateID FROM StateCode WHERE FilerID = @FilerId ORDER BY StateCode;"
    End Function

    ''' <summary>Takes @StateCode, @StateId and @FilerId.</summary>
    Public Shared Function InsertStateId() As String
        Return "INSERT INTO StateCode (StateCode, StateID, FilerID) VALUES (@StateCode, @StateId, @FilerId);"
    End Function

    ''' <summary>Sets the payer's (@FilerId) state id for @StateCode to @StateId.</summary>
    Public Shared Function UpdateStateId() As String
        Return "UPDATE StateCode SET StateID = @StateId WHERE StateCode = @StateCode AND FilerID = @FilerId;"
    End Function

    ''' <summary>Takes @Id.</summary>
    Public Shared Function DeleteStateId() As String
        Return "DELETE FROM StateCode WHERE Id = @Id;"
    End Function
#End Region
End Class
