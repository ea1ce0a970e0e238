Partial Public Class QueryBuilder

    ' The report queries. Their columns carry the names the CreateView* scripts give the same
    ' values (P_NAME, FEDERALID, R_SSN, ...), so ReportContainer decrypts the tax ids it finds.

    ''' <summary>
    ''' Master Database Report, first page: one row per payer, by name.
    ''' </summary>
    Public Shared Function GetPayersReport() As String
        Return "SELECT Filer.Id AS COMPFEDID,
               FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
               FilerEntity.TaxId AS FEDERALID, FilerEntity.CompOfficeCode AS Location,
               FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
               FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
               FilerEntity.AddressPostalCode AS FilerZip, FilerEntity.AddressCountryCode AS FilerCountry,
               FilerEntity.Phone, FilerEntity.CompContactName AS ContactName, FilerEntity.CompContactEmail AS ContactEmail,
               FilerEntity.CompKindOfPayer AS KindOfPayer, FilerEntity.CompKindOfEmployer AS KindOfEmployer
          FROM Filer
               INNER JOIN
               BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
         ORDER BY P_NAME, Filer.Id;"
    End Function

    ''' <summary>
    ''' Master Database Report, second page: one row per payee with its payer's name, by payer.
    ''' </summary>
    Public Shared Function GetPayeesReport() As String
        Return "SELECT Recipient.Id AS PERSID, Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
               RecipientEntity.TaxId AS R_SSN,
               RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameMiddle AS R_MNAME,
               RecipientEntity.PersNameLast AS R_LNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
               RecipientEntity.EntityName1 AS R_NAME1, RecipientEntity.EntityName2 AS R_NAME2,
               RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
               RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
               RecipientEntity.AddressPostalCode AS RecZip, RecipientEntity.AddressCountryCode AS RecCountry,
               RecipientEntity.Phone AS RecPhone, RecipientEntity.EMail AS RecEmail
          FROM Recipient
               INNER JOIN
               BusinessEntity AS RecipientEntity ON Recipient.RecipientEntityId = RecipientEntity.Id
               INNER JOIN
               Filer ON Recipient.FilerId = Filer.Id
               INNER JOIN
               BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
         ORDER BY P_NAME, Filer.Id, R_LNAME, R_FNAME, R_NAME1;"
    End Function

    ''' <summary>
    ''' Payer/Recipient Report: each payer with each of its recipients; a payer with none is
    ''' listed once, with empty recipient columns.
    ''' </summary>
    Public Shared Function GetPayerRecipientReport() As String
        Return "SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
               FilerEntity.TaxId AS FEDERALID,
               FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressCity AS FilerCity,
               FilerEntity.AddressStateOrProvince AS FilerState, FilerEntity.AddressPostalCode AS FilerZip,
               FilerEntity.Phone,
               Recipient.Id AS PERSID, RecipientEntity.TaxId AS R_SSN,
               RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
               RecipientEntity.EntityName1 AS R_NAME1, RecipientEntity.EntityName2 AS R_NAME2,
               RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressCity AS RecCity,
               RecipientEntity.AddressStateOrProvince AS RecState, RecipientEntity.AddressPostalCode AS RecZip
          FROM Filer
               INNER JOIN
               BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
               LEFT OUTER JOIN
               Recipient ON Recipient.FilerId = Filer.Id
               LEFT OUTER JOIN
               BusinessEntity AS RecipientEntity ON Recipient.RecipientEntityId = RecipientEntity.Id
         ORDER BY P_NAME, Filer.Id, R_LNAME, R_FNAME, R_NAME1;"
    End Function

    ''' <summary>
    ''' Summary Report: every finished form of one type with its payer and recipient. formTable is
    ''' one of the program's IrsFormData tables (a name the program holds, never user text).
    ''' </summary>
    Public Shared Function GetFormSummaryReport(ByVal formTable As String) As String
        Return "SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, FilerEntity.TaxId AS FEDERALID,
               Recipient.Id AS PERSID, RecipientEntity.TaxId AS R_SSN,
               RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
               RecipientEntity.EntityName1 AS R_NAME1, RecipientEntity.EntityName2 AS R_NAME2,
               Form.*
          FROM " & formTable & " AS Form
               INNER JOIN
               Recipient ON Form.RecipientId = Recipient.Id
               INNER JOIN
               BusinessEntity AS RecipientEntity ON Recipient.RecipientEntityId = RecipientEntity.Id
               INNER JOIN
               Filer ON Recipient.FilerId = Filer.Id
               INNER JOIN
               BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
         WHERE Form.IsFinished = @IsFinished
         ORDER BY P_NAME, Filer.Id, R_LNAME, R_FNAME, R_NAME1, Form.Id;"
    End Function

    ''' <summary>
    ''' Totals Report: per payer, the count of finished forms of one type and the sum of each of
    ''' the amount columns given (columns of formTable, as the program reads them from its schema).
    ''' </summary>
    Public Shared Function GetFormTotalsReport(ByVal formTable As String, ByVal amountColumns As IEnumerable(Of String)) As String
        Dim sums = String.Concat(amountColumns.Select(Function(c) ", SUM(Form." & c & ") AS " & c))
        Return "SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
               FilerEntity.TaxId AS FEDERALID, COUNT(Form.Id) AS FormCount" & sums & "
          FROM " & formTable & " AS Form
               INNER JOIN
               Recipient ON Form.RecipientId = Recipient.Id
               INNER JOIN
               Filer ON Recipient.FilerId = Filer.Id
               INNER JOIN
               BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
         WHERE Form.IsFinished = @IsFinished
         GROUP BY Filer.Id, FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.TaxId
         ORDER BY P_NAME, Filer.Id;"
    End Function

    ''' <summary>The columns of a table and their declared types (PRAGMA table_info: name, type, ...).</summary>
    Public Shared Function GetTableColumns(ByVal table As String) As String
        Return "PRAGMA table_info(" & table & ");"
    End Function

    ''' <summary>Import Error List: the errors the tax form import recorded, in the order found.</summary>
    Public Shared Function GetImportErrorsReport() As String
        Return "SELECT FormType, RowNumber, ColumnName, ErrorDescription FROM vwExcelErrors ORDER BY Id;"
    End Function

End Class
