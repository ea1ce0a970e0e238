' Builds SQL text over filers, recipients, business entities and one form-data table per tax form
' type, and returns it as a string for the caller to run. Each builder starts from a fixed SELECT
' or UPDATE. It then picks the form table by comparing formType against exact labels such as "W-2"
' or "1099-MISC", and appends joins, WHERE filters and an optional ORDER BY in a fixed order.
' Integer ids are concatenated straight into the text, and formType is embedded as a quoted
' literal only after its single quotes are doubled. There are no fields, so calls share no state
' and each result depends only on the arguments.
Partial Public Class QueryBuilder

    ''' <summary>
    ''' Lists each filer that has forms of the given type, one row per filer id and payer name
    ''' (bus.EntityName1). It joins Filer to Recipient, to the form table and to the filer's
    ''' BusinessEntity, then groups by filer so that many recipients under one filer collapse to one
    ''' row. For example, ("1099-INT", 1) yields a query that joins IrsFormData1099Int, filters
    ''' IsVoid = 0, frm.IsCorrected = 0 and IsEfile = 1, and groups by f.Id, bus.EntityName1.
    ''' </summary>
    Public Shared Function GetPayerByFormType(ByRef formType As String, isEfile As Integer) As String
        GetPayerByFormType = "SELECT f.Id, bus.EntityName1 from Filer f INNER JOIN Recipient r ON f.id = r.FilerId "

        ' At most one of these joins is added, because the labels are distinct and compared
        ' exactly. formType must be one of them for the frm references appended below to have a
        ' table.
        If formType = "W-2" Then GetPayerByFormType = GetPayerByFormType + "INNER JOIN IrsFormDataW2 frm ON r.Id = frm.RecipientId "
        If formType = "1099-MISC" Then GetPayerByFormType = GetPayerByFormType + "INNER JOIN IrsFormData1099Misc frm ON r.Id = frm.RecipientId "
        If formType = "1099-DIV" Then GetPayerByFormType = GetPayerByFormType + "INNER JOIN IrsFormData1099Div frm ON r.Id = frm.RecipientId "
        If formType = "1099-INT" Then GetPayerByFormType = GetPayerByFormType + "INNER JOIN IrsFormData1099Int frm ON r.Id = frm.RecipientId "
        If formType = "1099-B" Then GetPayerByFormType = GetPayerByFormType + "INNER JOIN IrsFormData1099B frm ON r.Id = frm.RecipientId "
        If formType = "1099-C" Then GetPayerByFormType = GetPayerByFormType + "INNER JOIN IrsFormData1099C frm ON r.Id = frm.RecipientId "
        If formType = "1099-R" Then GetPayerByFormType = GetPayerByFormType + "INNER JOIN IrsFormData1099R frm ON r.Id = frm.RecipientId "
        If formType = "1099-S" Then GetPayerByFormType = GetPayerByFormType + "INNER JOIN IrsFormData1099S frm ON r.Id = frm.RecipientId "
        If formType = "1098" Then GetPayerByFormType = GetPayerByFormType + "INNER JOIN IrsFormData1098 frm ON r.Id = frm.RecipientId "
        If formType = "1098-T" Then GetPayerByFormType = GetPayerByFormType + "INNER JOIN IrsFormData1098t frm ON r.Id = frm.RecipientId "
        If formType = "1095-B" Then GetPayerByFormType = GetPayerByFormType + "INNER JOIN IrsFormData1095B frm ON r.Id = frm.RecipientId "
        If formType = "1095-C" Then GetPayerByFormType = GetPayerByFormType + "INNER JOIN IrsFormData1095C frm ON r.Id = frm.RecipientId "

        ' The leading space separates this text from the preceding join, which already ends in a
        ' space.
        GetPayerByFormType = GetPayerByFormType + " INNER JOIN BusinessEntity bus ON bus.Id=f.FilerEntityId WHERE IsVoid = 0 "

        ' Non-W-2 forms keep only rows with IsCorrected = 0. W-2 rows are instead required to have
        ' a non-empty AmtWages and get no IsCorrected check.
        If formType <> "W-2" Then
            GetPayerByFormType = GetPayerByFormType & " and frm.IsCorrected = 0 "
        Else
            GetPayerByFormType = GetPayerByFormType & " and (frm.AmtWages NOT NULL AND frm.AmtWages <> '') "
        End If

        ' Only the values 0 and 1 add an IsEfile filter. Any other value, such as -1, adds none,
        ' so e-filed and non-e-filed forms are both counted.
        If isEfile = 0 Then GetPayerByFormType = GetPayerByFormType & " And IsEfile = 0 "
        If isEfile = 1 Then GetPayerByFormType = GetPayerByFormType & " And IsEfile = 1 "
        ' The GROUP BY goes last so that it follows every WHERE condition appended above.
        GetPayerByFormType = GetPayerByFormType + " GROUP BY f.Id,bus.EntityName1"
    End Function

    ''' <summary>
    ''' Returns the recipient TIN, names and company name, the payer's two entity names, and the
    ''' form label as a FormType column, for one filer's e-filed forms of the given type. W-2 and
    ''' the other types are built in separate branches because only the non-W-2 query filters on
    ''' frm.IsCorrected. The two If conditions are complements, so exactly one branch replaces the
    ''' String.Empty start.
    ''' </summary>
    Public Shared Function GetEmployeeEfileByFilter(ByRef formType As String, filterId As Integer) As String
        GetEmployeeEfileByFilter = String.Empty

        If formType = "W-2" Then
            ' Doubling each single quote keeps a label that contains an apostrophe inside the
            ' '...' literal. filterId is an Integer, so it concatenates as plain digits.
            GetEmployeeEfileByFilter = "select  bus.TaxId As TIN, bus.PersNameFirst As FirstName, bus.PersNameLast As LastName, 
            bus.EntityName2 As CompanyName, bus2.EntityName1, bus2.EntityName2, '" & Replace(formType, "'", "''") & "' as FormType 
            from Recipient r INNER JOIN Filer f on r.FilerId = f.id 
            INNER JOIN IrsFormDataW2 frm ON r.Id = frm.RecipientId 
            INNER JOIN BusinessEntity bus ON bus.Id = r.RecipientEntityId 
            INNER JOIN BusinessEntity bus2 ON  bus2.Id = f.FilerEntityId 
            WHERE f.id = " & filterId & " And frm.IsEfile = 1;"
        End If

        If formType <> "W-2" Then
            ' This branch stops after the Filer join so that the form table can be chosen from
            ' formType below.
            GetEmployeeEfileByFilter = "select  bus.TaxId As TIN, bus.PersNameFirst As FirstName, bus.PersNameLast As LastName, 
            bus.EntityName2 As CompanyName, bus2.EntityName1, bus2.EntityName2, '" & Replace(formType, "'", "''") & "' as FormType 
            from Recipient r INNER JOIN Filer f on r.FilerId = f.id "
            ' Only these eleven labels add a join here. W-2 is handled by the other branch, and
            ' 1094-C has no entry.
            If formType = "1099-MISC" Then GetEmployeeEfileByFilter = GetEmployeeEfileByFilter + "INNER JOIN IrsFormData1099Misc frm On r.Id = frm.RecipientId "
            If formType = "1099-DIV" Then GetEmployeeEfileByFilter = GetEmployeeEfileByFilter + "INNER JOIN IrsFormData1099Div frm On r.Id = frm.RecipientId "
            If formType = "1099-INT" Then GetEmployeeEfileByFilter = GetEmployeeEfileByFilter + "INNER JOIN IrsFormData1099Int frm On r.Id = frm.RecipientId "
            If formType = "1099-B" Then GetEmployeeEfileByFilter = GetEmployeeEfileByFilter + "INNER JOIN IrsFormData1099B frm On r.Id = frm.RecipientId "
            If formType = "1099-C" Then GetEmployeeEfileByFilter = GetEmployeeEfileByFilter + "INNER JOIN IrsFormData1099C frm On r.Id = frm.RecipientId "
            If formType = "1099-R" Then GetEmployeeEfileByFilter = GetEmployeeEfileByFilter + "INNER JOIN IrsFormData1099R frm On r.Id = frm.RecipientId "
            If formType = "1099-S" Then GetEmployeeEfileByFilter = GetEmployeeEfileByFilter + "INNER JOIN IrsFormData1099S frm On r.Id = frm.RecipientId "
            If formType = "1098" Then GetEmployeeEfileByFilter = GetEmployeeEfileByFilter & "INNER JOIN IrsFormData1098 frm On r.Id = frm.RecipientId "
            If formType = "1098-T" Then GetEmployeeEfileByFilter = GetEmployeeEfileByFilter + "INNER JOIN IrsFormData1098t frm On r.Id = frm.RecipientId "
            If formType = "1095-B" Then GetEmployeeEfileByFilter = GetEmployeeEfileByFilter + "INNER JOIN IrsFormData1095B frm On r.Id = frm.RecipientId "
            If formType = "1095-C" Then GetEmployeeEfileByFilter = GetEmployeeEfileByFilter + "INNER JOIN IrsFormData1095C frm On r.Id = frm.RecipientId "

            ' bus is the recipient's entity and bus2 is the filer's entity. Rows must belong to
            ' filer filterId and be uncorrected and e-filed.
            GetEmployeeEfileByFilter = GetEmployeeEfileByFilter & " INNER JOIN BusinessEntity bus ON bus.Id = r.RecipientEntityId 
                    INNER JOIN BusinessEntity bus2 ON  bus2.Id = f.FilerEntityId 
                    WHERE f.id = " & filterId & " And frm.IsCorrected = 0 and frm.IsEfile = 1;"
        End If

    End Function

    ''' <summary>
    ''' Lists the forms of one type under one filer, one row per form. Each row has frm.id as fid,
    ''' the recipient id, and a display string for a picker. All four parameters are ByRef, but none
    ''' is reassigned here.
    ''' </summary>
    Public Shared Function GetEmployeeByFormType(ByRef formType As String, ByRef filerId As Integer, ByRef isEfile As Integer, ByRef sort As String) As String
        ' The CASE falls back to the company name when there is no first name. TaxId "111" with an
        ' empty PersNameFirst and EntityName2 "Co" gives "111-Co". First, middle and last names
        ' "F", "M" and "L" give "111-F M L".
        GetEmployeeByFormType = "Select frm.id As fid, r.id, 
                case when (bus.PersNameFirst is Null or bus.PersNameFirst = '') 
                then bus.TaxId || '-' || bus.EntityName2 
                else bus.TaxId || '-' || bus.PersNameFirst || ' ' || bus.PersNameMiddle || ' ' || bus.PersNameLast end 
                as TaxIdAndEntityName from Recipient r INNER JOIN Filer f on r.FilerId=f.id "

        ' The same exact-label table choice as in GetPayerByFormType. An unlisted label adds no
        ' join.
        If formType = "W-2" Then GetEmployeeByFormType = GetEmployeeByFormType + "INNER JOIN IrsFormDataW2 frm ON r.Id = frm.RecipientId "
        If formType = "1099-MISC" Then GetEmployeeByFormType = GetEmployeeByFormType + "INNER JOIN IrsFormData1099Misc frm ON r.Id = frm.RecipientId "
        If formType = "1099-DIV" Then GetEmployeeByFormType = GetEmployeeByFormType + "INNER JOIN IrsFormData1099Div frm ON r.Id = frm.RecipientId "
        If formType = "1099-INT" Then GetEmployeeByFormType = GetEmployeeByFormType + "INNER JOIN IrsFormData1099Int frm ON r.Id = frm.RecipientId "
        If formType = "1099-B" Then GetEmployeeByFormType = GetEmployeeByFormType + "INNER JOIN IrsFormData1099B frm ON r.Id = frm.RecipientId "
        If formType = "1099-C" Then GetEmployeeByFormType = GetEmployeeByFormType + "INNER JOIN IrsFormData1099C frm ON r.Id = frm.RecipientId "
        If formType = "1099-R" Then GetEmployeeByFormType = GetEmployeeByFormType + "INNER JOIN IrsFormData1099R frm ON r.Id = frm.RecipientId "
        If formType = "1099-S" Then GetEmployeeByFormType = GetEmployeeByFormType + "INNER JOIN IrsFormData1099S frm ON r.Id = frm.RecipientId "
        If formType = "1098" Then GetEmployeeByFormType = GetEmployeeByFormType & "INNER JOIN IrsFormData1098 frm ON r.Id = frm.RecipientId "
        If formType = "1098-T" Then GetEmployeeByFormType = GetEmployeeByFormType + "INNER JOIN IrsFormData1098t frm ON r.Id = frm.RecipientId "
        If formType = "1095-B" Then GetEmployeeByFormType = GetEmployeeByFormType + "INNER JOIN IrsFormData1095B frm ON r.Id = frm.RecipientId "
        If formType = "1095-C" Then GetEmployeeByFormType = GetEmployeeByFormType + "INNER JOIN IrsFormData1095C frm ON r.Id = frm.RecipientId "

        ' filerId is appended as digits with no trailing space, so each clause added below starts
        ' with its own space.
        GetEmployeeByFormType = GetEmployeeByFormType & " INNER JOIN BusinessEntity bus ON bus.Id = r.RecipientEntityId WHERE IsVoid = 0 and f.id = " & filerId

        ' This is the same W-2 versus other-form rule as in GetPayerByFormType.
        If formType <> "W-2" Then
            GetEmployeeByFormType = GetEmployeeByFormType & " and frm.IsCorrected = 0 "
        Else
            GetEmployeeByFormType = GetEmployeeByFormType & " and (frm.AmtWages NOT NULL AND frm.AmtWages <> '') "
        End If

        ' Values other than 0 and 1 leave IsEfile unfiltered.
        If isEfile = 0 Then GetEmployeeByFormType = GetEmployeeByFormType & " And IsEfile = 0 "
        If isEfile = 1 Then GetEmployeeByFormType = GetEmployeeByFormType & " And IsEfile = 1 "

        ' The sort labels are matched exactly. "TIN", an empty string or any unknown label all
        ' order by bus.TaxId.
        If sort = "TIN" Then
            GetEmployeeByFormType = GetEmployeeByFormType & " ORDER BY bus.TaxId"
        ElseIf sort = "First Name" Then
            GetEmployeeByFormType = GetEmployeeByFormType & " ORDER BY bus.PersNameFirst"
        ElseIf sort = "Last Name" Then
            GetEmployeeByFormType = GetEmployeeByFormType & " ORDER BY bus.PersNameLast"
        ElseIf sort = "Company Name" Then
            GetEmployeeByFormType = GetEmployeeByFormType & " ORDER BY bus.EntityName2"
        Else
            GetEmployeeByFormType = GetEmployeeByFormType & " ORDER BY bus.TaxId"
        End If
    End Function


    ''' <summary>
    ''' Lists every recipient of one filer, with r.Id as fid and a TIN-plus-name display string. No
    ''' form table is joined, so recipients without forms appear too. Unlike GetEmployeeByFormType,
    ''' the CASE tests PersNameLast, so a recipient with only a first name shows the company name.
    ''' </summary>
    Public Shared Function GetEmployeeToExport(ByRef filerId As Integer, ByRef isExport As Integer, ByRef sort As String) As String
        GetEmployeeToExport = "Select r.Id As fid, 
                case when (bus.PersNameLast is Null or bus.PersNameLast = '') 
                then bus.TaxId || '-' || bus.EntityName2 
                else bus.TaxId || '-' || bus.PersNameFirst || ' ' || bus.PersNameMiddle || ' ' || bus.PersNameLast end 
                as TaxIdAndEntityName from Recipient r INNER JOIN Filer f on r.FilerId = f.id "

        ' WHERE is opened here so that the optional CompIsSelfComp condition can follow with And.
        GetEmployeeToExport = GetEmployeeToExport & " INNER JOIN BusinessEntity bus ON bus.Id = r.RecipientEntityId WHERE f.id = " & filerId

        ' isExport selects on bus.CompIsSelfComp (0 or 1). Any other value returns all recipients
        ' of the filer.
        If isExport = 0 Then GetEmployeeToExport = GetEmployeeToExport & " And bus.CompIsSelfComp = 0 "
        If isExport = 1 Then GetEmployeeToExport = GetEmployeeToExport & " AND bus.CompIsSelfComp = 1 "

        ' The same sort mapping as GetEmployeeByFormType, with bus.TaxId as the fallback.
        If sort = "TIN" Then
            GetEmployeeToExport = GetEmployeeToExport & " ORDER BY bus.TaxId"
        ElseIf sort = "First Name" Then
            GetEmployeeToExport = GetEmployeeToExport & " ORDER BY bus.PersNameFirst"
        ElseIf sort = "Last Name" Then
            GetEmployeeToExport = GetEmployeeToExport & " ORDER BY bus.PersNameLast"
        ElseIf sort = "Company Name" Then
            GetEmployeeToExport = GetEmployeeToExport & " ORDER BY bus.EntityName2"
        Else
            GetEmployeeToExport = GetEmployeeToExport & " ORDER BY bus.TaxId"
        End If
    End Function

    ''' <summary>
    ''' Returns one flat row per recipient of filer formId. Payer columns are prefixed P and
    ''' recipient columns R, and every row carries the constant FormType 'Payers_Recipients'.
    ''' PPhoneExt and RPhoneExt are empty constants, so the row shape includes them even though no
    ''' table supplies them. PName joins EntityName1 and EntityName2 with a single space.
    ''' </summary>
    Public Shared Function CollectRecipientsOfPayerToExport(formId As Integer) As String
        Return "SELECT rbus.Id, pbus.Id as PId, 'Payers_Recipients' as FormType, pbus.TaxId as PFIN, 
                pbus.EntityName1 || ' ' || pbus.EntityName2 as PName, 
	            pbus.AddressStreetLine1 as PAddress1, pbus.AddressStreetLine2 as PAddress2, 
	            pbus.AddressCity as PCity, pbus.AddressStateOrProvince as PState, 
	            pbus.AddressPostalCode as PZip, pbus.Phone as PPhone, '' as PPhoneExt, rbus.TaxId as RFIN, 
       	        rbus.PersNameFirst as RName1, rbus.PersNameLast as RName2, rbus.EMail as REmail, 
	            rbus.AddressStreetLine1 as RAddress1, rbus.AddressStreetLine2 as RAddress2, 
	            rbus.AddressCity as RCity, rbus.addressStateOrProvince as RState, 
	            rbus.AddressCountryCode as RCountry, rbus.AddressPostalCode as RZip, rbus.Phone as RPhone, 
       	        '' as RPhoneExt, rbus.ControlId as RAccountNo, rbus.EntityName2 as RcompName  
                FROM BusinessEntity rbus INNER JOIN
                         Recipient r ON r.RecipientEntityId = rbus.id INNER JOIN
                         Filer f ON r.FilerId = f.Id INNER JOIN
                         BusinessEntity pbus ON f.FilerEntityId = pbus.Id    
                         WHERE f.id = " & formId
    End Function

    ''' <summary>
    ''' Uses the same column list as CollectRecipientsOfPayerToExport, but filters on r.id instead
    ''' of f.id. It therefore returns only the recipient whose id equals formId, in the same row
    ''' shape as the per-filer export.
    ''' </summary>
    Public Shared Function CollectRecipientsToExport(formId As Integer) As String
        Return "SELECT rbus.Id, pbus.Id as PId, 'Payers_Recipients' as FormType, pbus.TaxId as PFIN, 
                pbus.EntityName1 || ' ' || pbus.EntityName2 as PName, 
	            pbus.AddressStreetLine1 as PAddress1, pbus.AddressStreetLine2 as PAddress2, 
	            pbus.AddressCity as PCity, pbus.AddressStateOrProvince as PState, 
	            pbus.AddressPostalCode as PZip, pbus.Phone as PPhone, '' as PPhoneExt, rbus.TaxId as RFIN, 
       	        rbus.PersNameFirst as RName1, rbus.PersNameLast as RName2, rbus.EMail as REmail, 
	            rbus.AddressStreetLine1 as RAddress1, rbus.AddressStreetLine2 as RAddress2, 
	            rbus.AddressCity as RCity, rbus.addressStateOrProvince as RState, 
	            rbus.AddressCountryCode as RCountry, rbus.AddressPostalCode as RZip, rbus.Phone as RPhone, 
       	        '' as RPhoneExt, rbus.ControlId as RAccountNo, rbus.EntityName2 as RcompName  
                FROM BusinessEntity rbus INNER JOIN
                         Recipient r ON r.RecipientEntityId = rbus.id INNER JOIN
                         Filer f ON r.FilerId = f.Id INNER JOIN
                         BusinessEntity pbus ON f.FilerEntityId = pbus.Id    
                         WHERE r.id = " & formId
    End Function


    ''' <summary>
    ''' Returns the complete form rows (irs.*) of one type for one filer, each with the payer and
    ''' recipient columns, and also f.Id as FilerId. The form table is chosen after the column list,
    ''' so the SELECT text is built first and the FROM target appended. The WHERE clause then gets
    ''' its optional IsCorrected, filer and IsEfile conditions in that order.
    ''' </summary>
    Public Shared Function GetTaxDataByFiler(ByRef formType As String, ByRef filerId As Integer, ByRef isEfile As Integer) As String
        Dim payerPart As String

        ' payerPart adds extra trailing columns by type. 1095-B gets an empty f12b. W-2 gets the
        ' payer and employer kinds from pbus plus a fixed set of empty f15–f20 columns. Every
        ' other type adds nothing.
        If formType = "1095-B" Then
            payerPart = ", '' as f12b"
        ElseIf formType = "W-2" Then
            payerPart = ", pbus.CompKindOfPayer PayerKind, pbus.CompKindOfEmployer EmployerKind, '' as f15c, '' as f15d, '' as f15cNum, '' as f15cBit, '' as f15dBit, '' as f16c, '' as f17c, '' as f18c, '' as f19c, '' as f20c , '' as f16d, '' as f17d, '' as f18d, '' as f19d, '' as f20d , '' as f15aBit, '' as f15bBit, '' as f15dNum"
        Else
            payerPart = ""
        End If

        ' payerPart is placed after irs.* and FilerId and before FROM, so its columns come last in
        ' every row.
        GetTaxDataByFiler = "SELECT '" & Replace(formType, "'", "''") & "' as FormType, pbus.TaxId as PFIN, pbus.EntityName1 || ' ' || pbus.EntityName2 as PName, pbus.AddressStreetLine1 as PAddress1, pbus.AddressStreetLine2 as PAddress2, pbus.AddressCity as PCity, pbus.AddressStateOrProvince as PState, pbus.AddressPostalCode as PZip, pbus.Phone as PPhone, rbus.TaxId as RFIN, 
                rbus.PersNameFirst as RName1, rbus.PersNameLast as RName2, rbus.EMail as REmail, rbus.AddressStreetLine1 as RAddress1, rbus.AddressStreetLine2 as RAddress2, rbus.AddressCity as RCity, rbus.addressStateOrProvince as RState, rbus.AddressCountryCode as RCountry, rbus.AddressPostalCode as RZip, rbus.Phone as RPhone, 
                rbus.EntityName2 as RcompName, irs.*, f.Id as FilerId" & payerPart & " FROM "

        ' This table list also includes 1094-C, which the join lists in the earlier builders do
        ' not have.
        If formType = "W-2" Then GetTaxDataByFiler = GetTaxDataByFiler + "IrsFormDataW2 "
        If formType = "1099-MISC" Then GetTaxDataByFiler = GetTaxDataByFiler + "IrsFormData1099Misc "
        If formType = "1099-DIV" Then GetTaxDataByFiler = GetTaxDataByFiler + "IrsFormData1099Div "
        If formType = "1099-INT" Then GetTaxDataByFiler = GetTaxDataByFiler + "IrsFormData1099Int "
        If formType = "1099-B" Then GetTaxDataByFiler = GetTaxDataByFiler + "IrsFormData1099B "
        If formType = "1099-C" Then GetTaxDataByFiler = GetTaxDataByFiler + "IrsFormData1099C "
        If formType = "1099-R" Then GetTaxDataByFiler = GetTaxDataByFiler + "IrsFormData1099R "
        If formType = "1099-S" Then GetTaxDataByFiler = GetTaxDataByFiler + "IrsFormData1099S "
        If formType = "1098" Then GetTaxDataByFiler = GetTaxDataByFiler & "IrsFormData1098 "
        If formType = "1098-T" Then GetTaxDataByFiler = GetTaxDataByFiler + "IrsFormData1098t "
        If formType = "1095-B" Then GetTaxDataByFiler = GetTaxDataByFiler + "IrsFormData1095B "
        If formType = "1095-C" Then GetTaxDataByFiler = GetTaxDataByFiler + "IrsFormData1095C "
        If formType = "1094-C" Then GetTaxDataByFiler = GetTaxDataByFiler + "IrsFormData1094C "
        ' The LEFT JOIN on pbus keeps forms whose filer has no matching BusinessEntity; their P
        ' columns come back null. The inner joins drop forms that lack a Recipient, a recipient
        ' entity or a Filer.
        GetTaxDataByFiler = GetTaxDataByFiler & " irs INNER JOIN Recipient r on r.Id=irs.RecipientId INNer join BusinessEntity rbus on rbus.id=r.RecipientEntityId INNER JOIN Filer f on f.id=r.FilerId Left join BusinessEntity pbus on pbus.id=f.FilerEntityId where "
        ' The trailing "And " joins this condition to the filer test appended next. For "1099-B"
        ' and filer 5 the clause reads "irs.IsCorrected = 0 And  f.Id = 5", and for W-2 it is just
        ' "f.Id = 5".
        If formType <> "W-2" Then
            GetTaxDataByFiler = GetTaxDataByFiler & "irs.IsCorrected = 0 And  "
        End If
        GetTaxDataByFiler = GetTaxDataByFiler & "f.Id = " & filerId
        ' Only 0 and 1 restrict IsEfile. Other values return the filer's forms regardless of
        ' e-file state.
        If isEfile = 0 Then GetTaxDataByFiler = GetTaxDataByFiler & " And IsEfile = 0 "
        If isEfile = 1 Then GetTaxDataByFiler = GetTaxDataByFiler & " And IsEfile = 1 "
    End Function

    ''' <summary>
    ''' Mirrors GetTaxDataByFiler but targets the single form row whose irs.Id equals formId. It has
    ''' no isEfile filter and no FilerId column. It builds the same payerPart columns, so both
    ''' builders return rows of one shape for a given type, apart from FilerId.
    ''' </summary>
    Public Shared Function GetTaxDataByRecipient(ByRef formType As String, formId As Integer) As String
        Dim payerPart As String
        If formType = "1095-B" Then
            payerPart = ", '' as f12b"
        ElseIf formType = "W-2" Then
            payerPart = ", pbus.CompKindOfPayer PayerKind, pbus.CompKindOfEmployer EmployerKind, '' as f15c, '' as f15d, '' as f15cNum, '' as f15cBit, '' as f15dBit, '' as f16c, '' as f17c, '' as f18c, '' as f19c, '' as f20c , '' as f16d, '' as f17d, '' as f18d, '' as f19d, '' as f20d , '' as f15aBit, '' as f15bBit, '' as f15dNum"
        Else
            payerPart = ""
        End If

        GetTaxDataByRecipient = "SELECT '" & Replace(formType, "'", "''") & "' as FormType, pbus.TaxId as PFIN, pbus.EntityName1 || ' ' || pbus.EntityName2 as PName, pbus.AddressStreetLine1 as PAddress1, pbus.AddressStreetLine2 as PAddress2, pbus.AddressCity as PCity, pbus.AddressStateOrProvince as PState, pbus.AddressPostalCode as PZip, pbus.Phone as PPhone, rbus.TaxId as RFIN, 
                rbus.PersNameFirst as RName1, rbus.PersNameLast as RName2, rbus.EMail as REmail, rbus.AddressStreetLine1 as RAddress1, rbus.AddressStreetLine2 as RAddress2, rbus.AddressCity as RCity, rbus.addressStateOrProvince as RState, rbus.AddressCountryCode as RCountry, rbus.AddressPostalCode as RZip, rbus.Phone as RPhone, 
                rbus.EntityName2 as RcompName, irs.*" & payerPart & " FROM "

        If formType = "W-2" Then GetTaxDataByRecipient = GetTaxDataByRecipient + "IrsFormDataW2 "
        If formType = "1099-MISC" Then GetTaxDataByRecipient = GetTaxDataByRecipient + "IrsFormData1099Misc "
        If formType = "1099-DIV" Then GetTaxDataByRecipient = GetTaxDataByRecipient + "IrsFormData1099Div "
        If formType = "1099-INT" Then GetTaxDataByRecipient = GetTaxDataByRecipient + "IrsFormData1099Int "
        If formType = "1099-B" Then GetTaxDataByRecipient = GetTaxDataByRecipient + "IrsFormData1099B "
        If formType = "1099-C" Then GetTaxDataByRecipient = GetTaxDataByRecipient + "IrsFormData1099C "
        If formType = "1099-R" Then GetTaxDataByRecipient = GetTaxDataByRecipient + "IrsFormData1099R "
        If formType = "1099-S" Then GetTaxDataByRecipient = GetTaxDataByRecipient + "IrsFormData1099S "
        If formType = "1098" Then GetTaxDataByRecipient = GetTaxDataByRecipient & "IrsFormData1098 "
        If formType = "1098-T" Then GetTaxDataByRecipient = GetTaxDataByRecipient + "IrsFormData1098t "
        If formType = "1095-B" Then GetTaxDataByRecipient = GetTaxDataByRecipient + "IrsFormData1095B "
        If formType = "1095-C" Then GetTaxDataByRecipient = GetTaxDataByRecipient + "IrsFormData1095C "
        If formType = "1094-C" Then GetTaxDataByRecipient = GetTaxDataByRecipient + "IrsFormData1094C "
        GetTaxDataByRecipient = GetTaxDataByRecipient & " irs INNER JOIN Recipient r on r.Id=irs.RecipientId INNer join BusinessEntity rbus on rbus.id=r.RecipientEntityId INNER JOIN Filer f on f.id=r.FilerId Left join BusinessEntity pbus on pbus.id=f.FilerEntityId where "
        ' W-2 again skips IsCorrected. For other types a corrected row with Id formId is excluded,
        ' and the query returns nothing.
        If formType <> "W-2" Then
            GetTaxDataByRecipient = GetTaxDataByRecipient & "irs.IsCorrected = 0 And  "
        End If
        GetTaxDataByRecipient = GetTaxDataByRecipient & "irs.Id = " & formId
    End Function

    Public Shared Function GetTaxData1094CByFiler(ByRef formType As String, ByRef filerId As Integer) As String
        ' Joins Filer directly through irs.FilerId instead of through Recipient, and keeps only
        ' uncorrected rows. Contact name parts come from the form row, while CPhone comes from the
        ' payer entity. Each CASE maps a stored 0 to 'True' and any other value, including null,
        ' to 'False'. For example, P3JanEssentialOffer = 1 gives f24a2_bit = 'False'. f11a and
        ' f14a are empty constants.
        Return "SELECT '" & Replace(formType, "'", "''") & "' AS FormType, pbus.TaxId as PFIN, pbus.EntityName1 || ' ' || pbus.EntityName2 as PName, pbus.AddressStreetLine1 as PAddress1, pbus.AddressStreetLine2 as PAddress2, pbus.AddressCity as PCity, 
                pbus.AddressStateOrProvince as PState, pbus.AddressPostalCode as PZip, 
                irs.FilerContactFirstName as CName1, irs.FilerContactMI as CName2, irs.FilerContactLastName as CName3, irs.FilerContactSuffix as CName4, 
                pbus.Phone as CPhone, irs.*, '' as f11a, '' as f14a, 
                case irs.IsMemberALEgroup 
                    when 0 then 'True' else 'False' end as f21b_bit, 
                case irs.P3AllMonthsEssentialOffer 
                    when 0 then 'True' else 'False' end as f23a2_bit, 
                case irs.P3JanEssentialOffer 
                    when 0 then 'True' else 'False' end as f24a2_bit, 
                case irs.P3FebEssentialOffer 
                    when 0 then 'True' else 'False' end as f25a2_bit, 
                case irs.P3MarEssentialOffer 
                    when 0 then 'True' else 'False' end as f26a2_bit, 
                case irs.P3AprilEssentialOffer 
                    when 0 then 'True' else 'False' end as f27a2_bit, 
                case irs.P3MayEssentialOffer 
                    when 0 then 'True' else 'False' end as f28a2_bit, 
                case irs.P3JuneEssentialOffer 
                    when 0 then 'True' else 'False' end as f29a2_bit, 
                case irs.P3JulyEssentialOffer 
                    when 0 then 'True' else 'False' end as f30a2_bit, 
                case irs.P3AugEssentialOffer 
                    when 0 then 'True' else 'False' end as f31a2_bit, 
                case irs.P3SepEssentialOffer 
                    when 0 then 'True' else 'False' end as f32a2_bit, 
                case irs.P3OctEssentialOffer 
                    when 0 then 'True' else 'False' end as f33a2_bit,
                case irs.P3NovEssentialOffer 
                    when 0 then 'True' else 'False' end as f34a2_bit,
                case irs.P3DecEssentialOffer 
                    when 0 then 'True' else 'False' end as f35a2_bit from IrsFormData1094C irs " &
                    "INNER JOIN Filer f on f.id=irs.FilerId 
                    Left join BusinessEntity pbus on pbus.id = f.FilerEntityId 
                    where irs.IsCorrected = 0 and f.Id = " & filerId
    End Function

    ''' <summary>
    ''' Builds an UPDATE that sets IsEfile on the form row with the given Id, in the table chosen
    ''' from formType. Parameters are concatenated as digits, so isEfile is written as whatever
    ''' integer is passed.
    ''' </summary>
    Shared Function UpdateFormToEfile(ByRef formType As String, ByRef id As Integer, ByRef isEfile As Integer, ByRef filerId As Integer) As String
        ' table stays empty for a label outside the list below, including "1094-C".
        Dim table As String = String.Empty
        If formType = "W-2" Then table = "IrsFormDataW2 "
        If formType = "1099-MISC" Then table = "IrsFormData1099Misc "
        If formType = "1099-DIV" Then table = "IrsFormData1099Div "
        If formType = "1099-INT" Then table = "IrsFormData1099Int "
        If formType = "1099-B" Then table = "IrsFormData1099B "
        If formType = "1099-C" Then table = "IrsFormData1099C "
        If formType = "1099-R" Then table = "IrsFormData1099R "
        If formType = "1099-S" Then table = "IrsFormData1099S "
        If formType = "1098" Then table = "IrsFormData1098 "
        If formType = "1098-T" Then table = "IrsFormData1098T "
        If formType = "1095-B" Then table = "IrsFormData1095B "
        If formType = "1095-C" Then table = "IrsFormData1095C "

        ' For ("1099-R", 7, 1, ...), this returns "Update IrsFormData1099R  SET IsEfile = 1 WHERE
        ' Id = 7". The double space comes from the table name's trailing space.
        Return "Update " & table & " SET IsEfile = " & isEfile & " WHERE Id = " & id
    End Function

End Class
