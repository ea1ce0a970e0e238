''' <summary>
''' The prompts of the data-entry window, and the SQL of the form view models (recipient and
''' form rows of the IrsFormData tables). The SQL takes its values as parameters; only the table
''' name, which comes from the program's own form types, is written into the text.
''' </summary>
Partial Public Class QueryBuilder

    ''' <summary>{0} is the form's name. Yes copies the selected recipient, No starts a blank form.</summary>
    Public Const StrDataEditedNew As String = "A recipient is selected in the list of {0} forms ready to file." & vbCrLf & vbCrLf &
        "Yes: start a new {0} for the same recipient." & vbCrLf & "No: start a blank {0}."

    ''' <summary>Yes goes back to the edited form, No leaves its changes unsaved.</summary>
    Public Const StrDataEditedUpdate As String = "The data of this form has been changed but not saved." & vbCrLf & vbCrLf &
        "Do you want to go back to the form to save it?"

    ''' <summary>The payer's business entity, its Id and filerId columns being the Filer's Id.</summary>
    Public Shared Function GetPayerData() As String
        Return "SELECT f.Id AS Id, f.Id AS filerId, be.Id AS BusinessEntityId, be.TaxId, be.IsTaxIdSsn,
                be.EntityName1, be.EntityName2, be.PersNameFirst, be.PersNameMiddle, be.PersNameLast, be.PersNameSuffix,
                be.AddressStreetLine1, be.AddressStreetLine2, be.AddressCity, be.AddressStateOrProvince,
                be.AddressCountryCode, be.AddressPostalCode, be.Phone, be.Fax, be.EMail AS Email, be.ControlId,
                be.CompOfficeCode, be.CompContactName, be.CompContactEmail, be.CompKindOfPayer, be.CompKindOfEmployer
                FROM Filer f INNER JOIN BusinessEntity be ON be.Id = f.FilerEntityId
                WHERE f.Id = @FilerId"
    End Function

    ''' <summary>Recipient columns, then the form row's (irs.Id and irs.RecipientId become Id1 and RecipientId1).</summary>
    Private Shared Function RecipientColumns() As String
        Return "SELECT r.Id AS Id, r.Id AS RecipientId, r.FilerId, be.TaxId, be.IsTaxIdSsn, be.EntityName1, be.EntityName2,
                be.PersNameFirst, be.PersNameMiddle, be.PersNameLast, be.PersNameSuffix,
                be.AddressStreetLine1, be.AddressStreetLine2, be.AddressCity, be.AddressStateOrProvince,
                be.AddressCountryCode, be.AddressPostalCode, be.Phone, be.Fax, be.EMail, be.ControlId "
    End Function

    Public Shared Function GetRecipientData() As String
        Return RecipientColumns() & "FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                WHERE r.Id = @RecipientId AND r.FilerId = @FilerId"
    End Function

    ''' <summary>One form (recipient and transaction) of the table, with its recipient's columns.</summary>
    Public Shared Function GetIrsFormTaxData(ByVal table As String) As String
        Return RecipientColumns() & ", irs.* FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                INNER JOIN " & table & " irs ON irs.RecipientId = r.Id
                WHERE r.Id = @RecipientId AND r.FilerId = @FilerId AND irs.ClientId = @ClientId"
    End Function

    ''' <summary>The next transaction code of a recipient in the table: one more than the highest, two digits.</summary>
    Public Shared Function GetNextClientId(ByVal table As String) As String
        Return "SELECT printf('%02d', IFNULL(MAX(CAST(ClientId AS INTEGER)), 0) + 1) FROM " & table & " WHERE RecipientId = @RecipientId"
    End Function

    ''' <summary>
    ''' columns are the form's own columns; each value is the parameter of the same name. A new form
    ''' is saved not printed and not e-filed (the tables the update rebuilds give these flags no default).
    ''' </summary>
    Public Shared Function InsertIrsFormData(ByVal table As String, ByVal columns As IEnumerable(Of String)) As String
        Return "INSERT INTO " & table & " (RecipientId, ClientId, TaxYear, IsFinished, IsPrinted, IsEFile, " & String.Join(", ", columns) &
            ") VALUES (@RecipientId, @ClientId, @TaxYear, 1, 0, 0, " & String.Join(", ", columns.Select(Function(c) "@" & c)) & ")"
    End Function

    Public Shared Function UpdateIrsFormData(ByVal table As String, ByVal columns As IEnumerable(Of String)) As String
        Return "UPDATE " & table & " SET " & String.Join(", ", columns.Select(Function(c) c & " = @" & c)) &
            " WHERE RecipientId = @RecipientId AND ClientId = @ClientId"
    End Function

    Public Shared Function DeleteIrsFormData(ByVal table As String) As String
        Return "DELETE FROM " & table & " WHERE RecipientId = @RecipientId AND ClientId = @ClientId"
    End Function

    Public Shared Function GetCountryName() As String
        Return "SELECT Name FROM lkupCountry WHERE Code = @Code"
    End Function

    ''' <summary>The US states' and territories' two-letter codes (column StateOrProvinceCode), in order.</summary>
    Public Shared Function GetUsStateCodeList() As String
        Return "SELECT StateOrProvinceCode FROM lkupStateOrProvince ORDER BY StateOrProvinceCode"
    End Function

    ''' <summary>The payer's recipients that have no form in the table (the data-entry window's upper list).</summary>
    Public Shared Function GetNotFilledRecipients(ByVal table As String) As String
        Return "SELECT r.Id AS Id, be.TaxId AS RecipientTIN, be.PersNameFirst AS RecipientFirstName,
                be.PersNameLast AS RecipientLastName, be.EntityName2 AS RecipientCompanyName, r.Id AS RecipId
                FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                WHERE r.FilerId = @FilerId AND NOT EXISTS (SELECT 1 FROM " & table & " irs WHERE irs.RecipientId = r.Id)"
    End Function

    ''' <summary>
    ''' The payer's forms in the table, one row a form (the lower list). @IsEFile 1 keeps e-filed
    ''' forms, 0 paper forms, NULL both.
    ''' </summary>
    Public Shared Function GetFilledRecipients(ByVal table As String) As String
        Return "SELECT r.Id AS Id, be.TaxId AS RecipientTIN, be.PersNameFirst AS RecipientFirstName,
                be.PersNameLast AS RecipientLastName, be.EntityName2 AS RecipientCompanyName, irs.ClientId AS ClientId
                FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
                INNER JOIN " & table & " irs ON irs.RecipientId = r.Id
                WHERE r.FilerId = @FilerId AND (@IsEFile IS NULL OR irs.IsEFile = @IsEFile)"
    End Function
End Class
