' Builds the SQL text that rebuilds the vwFilers view: it drops the existing view and recreates it
' as an inner join from Filer to BusinessEntity, renaming many entity columns to short aliases.
' The function only returns the script; a caller must execute it.
Imports System.Data.SqlClient
Imports System.Data.SQLite

Partial Public Class QueryBuilder
    Public Shared Function CreateViewFilers() As String

        ' The two statements are separated by semicolons, so they must run as one batch. The inner
        ' join leaves out any filer whose FilerEntityId matches no BusinessEntity.Id.
        Return "DROP VIEW vwFilers;
        CREATE VIEW vwFilers AS
            SELECT Filer.Id,
           BusinessEntity.TaxId,
           BusinessEntity.EntityName1 AS name1,
           BusinessEntity.EntityName2 AS name2,
           BusinessEntity.AddressStreetLine1 AS address1,
           BusinessEntity.AddressStreetLine2 AS address2,
           BusinessEntity.AddressCity AS city,
           BusinessEntity.AddressStateOrProvince AS state,
           businessEntity.AddressCountryCode AS CountryCode,
           BusinessEntity.AddressPostalCode AS zip,
           BusinessEntity.CompOfficeCode AS location,
           BusinessEntity.CompKindOfPayer AS Type,
           BusinessEntity.CompKindOfEmployer AS Kind,
           BusinessEntity.CompContactName AS contactname,
           BusinessEntity.Phone,
           BusinessEntity.CompContactEmail,
           BusinessEntity.Fax AS EmployerFaxNum
      FROM Filer
           INNER JOIN
           BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id;"

    End Function

End Class
