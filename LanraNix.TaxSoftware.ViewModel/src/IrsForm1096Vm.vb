''' <summary>
''' 1096 (annual summary and transmittal of U.S. information returns), one payer and one form
''' type. The form type is the name of the 1096 control's box, which is the form's table, e.g.
''' IrsFormData1099Int. Its totals come from QueryBuilder's Get*DataForAll for the filing method
''' (0 e-file, 1 paper, 2 all); saving keeps the payer's contact boxes on the payer and writes the
''' totals as the payer's pending ('P') 1096 row through Temp1096 and Create1096/Update1096.
''' </summary>
Public Class IrsForm1096Vm
    Inherits BaseIrsFormVm

    Public Property ContactName As String
    Public Property ContactNum As String
    Public Property ContactEmail As String
    Public Property ContactFaxNum As String
    Public Property TotalAmout As String
    Public Property Federal As String
    ''' <summary>The form type of the totals last read, "" before any.</summary>
    Public Property FormType As String = String.Empty
    Public Property FilingMethod As Integer = 2

    Private Const FormTablePrefix As String = "IrsFormData"

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1096"

    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"TotalReportedAmount", Amount(TotalAmout)}, {"FederalTaxWithheld", Amount(Federal)}}
    End Function

    ''' <summary>The totals query of a form type (totalForms, FederalIncomeTaxWithheld, TotalAmount, WithNEC), or Nothing for a type without one.</summary>
    Public Shared Function TotalsQuery(ByVal formType As String, ByVal filingMethod As Integer) As String
        Dim method = filingMethod.ToString()
        Select Case If(formType, "").ToUpperInvariant()
            Case "IRSFORMDATA1098" : Return QueryBuilder.Get1098DataForAll(method)
            Case "IRSFORMDATA1098E" : Return QueryBuilder.Get1098EDataForAll(method)
            Case "IRSFORMDATA1098T" : Return QueryBuilder.Get1098TDataForAll(method)
            Case "IRSFORMDATA1099A" : Return QueryBuilder.Get1099ADataForAll(method)
            Case "IRSFORMDATA1099B" : Return QueryBuilder.Get1099BDataForAll(method)
            Case "IRSFORMDATA1099C" : Return QueryBuilder.Get1099CDataForAll(method)
            Case "IRSFORMDATA1099CAP" : Return QueryBuilder.Get1099CapDataForAll(method)
            Case "IRSFORMDATA1099DIV" : Return QueryBuilder.Get1099DivDataForAll(method)
            Case "IRSFORMDATA1099G" : Return QueryBuilder.Get1099GDataForAll(method)
            Case "IRSFORMDATA1099INT" : Return QueryBuilder.Get1099IntDataForAll(method)
            Case "IRSFORMDATA1099LTC" : Return QueryBuilder.Get1099LtcDataForAll(method)
            Case "IRSFORMDATA1099MISC" : Return QueryBuilder.Get1099MiscDataForAll(method)
            Case "IRSFORMDATA1099OID" : Return QueryBuilder.Get1099OidDataForAll(method)
            Case "IRSFORMDATA1099PATR" : Return QueryBuilder.Get1099PatrDataForAll(method)
            Case "IRSFORMDATA1099Q" : Return QueryBuilder.Get1099QDataForAll(method)
            Case "IRSFORMDATA1099R" : Return QueryBuilder.Get1099RDataForAll(method)
            Case "IRSFORMDATA1099S" : Return QueryBuilder.Get1099SDataForAll(method)
            Case "IRSFORMDATA1099SA" : Return QueryBuilder.Get1099SaDataForAll(method)
            Case "IRSFORMDATA3921" : Return QueryBuilder.Get3921DataForAll(method)
            Case "IRSFORMDATA3922" : Return QueryBuilder.Get3922DataForAll(method)
            Case "IRSFORMDATA5498" : Return QueryBuilder.Get5498DataForAll(method)
            Case "IRSFORMDATA5498ESA" : Return QueryBuilder.Get5498EsaDataForAll(method)
            Case "IRSFORMDATA5498SA" : Return QueryBuilder.Get5498SaDataForAll(method)
            Case "IRSFORMDATAW2G" : Return QueryBuilder.GetW2GDataForAll(method)
        End Select
        Return Nothing
    End Function

    ''' <summary>The IrsFormData1096 flag column of a form type, e.g. IsFiled1099Int.</summary>
    Private Shared Function FlagColumn(ByVal formType As String) As String
        Return "IsFiled" & formType.Substring(FormTablePrefix.Length)
    End Function

    Private Shared Function FilerParameter(ByVal filerId As Integer) As SQLiteParameter()
        Return {New SQLiteParameter("@FilerId", filerId)}
    End Function

    ''' <summary>
    ''' Fills DtTax with the payer's totals of the form type for the filing method: one row, whose
    ''' totalForms is 0 when the payer has no such form. A type without totals gives no row.
    ''' </summary>
    Public Sub RetrieveTotals(ByVal formType As String, ByVal filerId As Integer, ByVal filingMethod As Integer)
        Me.FormType = If(formType, "")
        CurrFilerId = filerId
        Me.FilingMethod = filingMethod
        Dim sql = TotalsQuery(formType, filingMethod)
        DtTax = If(sql Is Nothing, New DataTable(), DbUtils.ExecuteSqLiteDataset(ConnectionString, sql, FilerParameter(filerId)).Tables(0))
    End Sub

    Public Overrides Function UpdateTaxData() As Dictionary(Of String, String)
        Return UpdateTaxData(FormType)
    End Function

    ''' <summary>
    ''' Saves the contact boxes on the payer, then the 1096 of the form type: the forms' count of
    ''' the filing method last read with the amounts of TotalAmout and Federal. A pending row of the
    ''' payer and type is updated, else one is created. Returns the messages of what was not saved.
    ''' </summary>
    Public Overloads Function UpdateTaxData(ByVal formType As String) As Dictionary(Of String, String)
        Dim result As New Dictionary(Of String, String)
        Dim totals = TotalsQuery(formType, FilingMethod)
        If totals Is Nothing Then
            result.Add("FormType", "Please choose the form type of the 1096.")
            Return result
        End If
        Dim p = {New SQLiteParameter("@FilerId", CurrFilerId), New SQLiteParameter("@Name", If(ContactName, "")),
                 New SQLiteParameter("@Phone", If(ContactNum, "")), New SQLiteParameter("@Email", If(ContactEmail, "")),
                 New SQLiteParameter("@Fax", If(ContactFaxNum, "")), New SQLiteParameter("@Federal", If(Amount(Federal), 0D)),
                 New SQLiteParameter("@TotalAmount", If(Amount(TotalAmout), 0D))}
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "UPDATE BusinessEntity SET CompContactName = @Name, Phone = @Phone,
            CompContactEmail = @Email, Fax = @Fax WHERE Id = (SELECT FilerEntityId FROM Filer WHERE Id = @FilerId)", p)
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "DELETE FROM Temp1096")
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "INSERT INTO Temp1096 (FilerId, totalForms, FederalIncomeTaxWithheld, TotalAmount, WithNEC)
            SELECT @FilerId, totalForms, @Federal, @TotalAmount, WithNEC FROM (" & totals & ")", p)
        Dim flag = FlagColumn(formType)
        Dim pending = CInt(DbUtils.ExecuteSqLiteScalar(ConnectionString, "SELECT COUNT(*) FROM IrsFormData1096 WHERE FilerId = @FilerId AND FILING = 'P' AND " & flag & " = 1", FilerParameter(CurrFilerId)))
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, If(pending > 0, QueryBuilder.Update1096(flag), QueryBuilder.Create1096(flag)))
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "DELETE FROM Temp1096")
        Me.FormType = formType
        Return result
    End Function

    ''' <summary>Deletes the payer's pending 1096 of the form type last read.</summary>
    Public Overrides Sub Delete()
        If TotalsQuery(FormType, FilingMethod) Is Nothing Then Return
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, QueryBuilder.DeleteTax1096(CurrFilerId, FlagColumn(FormType)))
    End Sub
End Class
