''' <summary>
''' The BusinessEntity columns that FilerVm and RecipientVm share: the parameters QueryBuilder's
''' payer and recipient SQL takes, and the reading of a row back. Tax ids are stored encrypted.
''' </summary>
Friend Module BusinessEntityRow

    Friend Function Parameters(ByVal taxId As String, ByVal isTaxIdSsn As Boolean, ByVal address As AddressInfo,
                               ByVal phone As PhoneNumberVm, ByVal values As Dictionary(Of String, String)) As SQLiteParameter()
        Dim list As New List(Of SQLiteParameter) From {
            New SQLiteParameter("@TaxId", DataEncryption.Encrypt(StringUtil.GetFormattedTaxId(Trim(taxId), isTaxIdSsn))),
            New SQLiteParameter("@IsTaxIdSsn", isTaxIdSsn),
            New SQLiteParameter("@AddressStreetLine1", Trim(address.AddressLine1)),
            New SQLiteParameter("@AddressStreetLine2", Trim(address.AddressLine2)),
            New SQLiteParameter("@AddressCity", Trim(address.City)),
            New SQLiteParameter("@AddressStateOrProvince", UCase(Trim(address.StateOrProvince))),
            New SQLiteParameter("@AddressCountryCode", UCase(Trim(address.CountryCode))),
            New SQLiteParameter("@AddressPostalCode", Trim(address.PostalCode)),
            New SQLiteParameter("@Phone", Trim(phone.Number))}
        For Each name In {"EntityName1", "EntityName2", "PersNameFirst", "PersNameMiddle", "PersNameLast", "PersNameSuffix",
                          "EMail", "CompContactName", "CompContactEmail", "CompKindOfPayer", "CompKindOfEmployer"}
            Dim value As String = Nothing
            values.TryGetValue(name, value)
            list.Add(New SQLiteParameter("@" & name, Trim(If(value, ""))))
        Next
        Return list.ToArray()
    End Function

    Friend Function ReadAddress(ByVal row As DataRow) As AddressInfo
        Return New AddressInfo With {
            .AddressLine1 = row("AddressStreetLine1").ToString(),
            .AddressLine2 = row("AddressStreetLine2").ToString(),
            .City = row("AddressCity").ToString(),
            .StateOrProvince = row("AddressStateOrProvince").ToString(),
            .PostalCode = row("AddressPostalCode").ToString(),
            .CountryCode = row("AddressCountryCode").ToString()}
    End Function

    Friend Function ReadTaxId(ByVal row As DataRow) As String
        Return DataEncryption.Decrypt(row("TaxId").ToString())
    End Function

    Friend Function ReadIsTaxIdSsn(ByVal row As DataRow) As Boolean
        Return Not IsDBNull(row("IsTaxIdSsn")) AndAlso CBool(row("IsTaxIdSsn"))
    End Function
End Module
