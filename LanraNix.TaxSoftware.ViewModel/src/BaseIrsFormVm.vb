Imports System.Data.SQLite

''' <summary>
''' What the form view models share. The form being edited is one row of the form's table
''' (TableName), known by its recipient (RecipientId) and its transaction code (TransId, the
''' table's ClientId: "" until the form is first saved). The payer's row (DtFiler) and the
''' recipient's row, with the form's columns once a saved form is read (DtTax), are Shared: the
''' form controls read them through the class name.
''' A form's view model gives its table and the columns it saves (TaxColumns, column name to
''' value); reading, saving and deleting the row are done here.
''' </summary>
Public MustInherit Class BaseIrsFormVm
    Inherits BaseVm

    Public Shared Property DtFiler As New DataTable()
    Public Shared Property DtTax As New DataTable()

    Public Property CurrRecipientVm As RecipientVm
    Public Property CurrFilerId As Integer
    Public Property RecipientId As Integer
    Public Property TransId As String = String.Empty

    Public Property AccountNumber As String
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property State1 As String
    Public Property State2 As String
    Public Property StateIdNo1 As String
    Public Property StateIdNo2 As String
    Public Property StateTaxWithheld1 As String
    Public Property StateTaxWithheld2 As String

    ''' <summary>The folder beside the program that holds the IRS instructions, and their files.</summary>
    Public Property StrFolder As String = "Instructions"
    Public ReadOnly Property F1096Instruction As String = "i1096.pdf"
    Public ReadOnly Property F1098TInstruction As String = "i1098et.pdf"
    Public ReadOnly Property F1099BInstruction As String = "i1099b.pdf"
    Public ReadOnly Property F1099DivInstruction As String = "i1099div.pdf"
    Public ReadOnly Property F1099GInstruction As String = "i1099g.pdf"
    Public ReadOnly Property F1099IntInstruction As String = "i1099int.pdf"
    Public ReadOnly Property F1099LtcInstruction As String = "i1099ltc.pdf"
    Public ReadOnly Property F1099MiscInstruction As String = "i1099msc.pdf"
    Public ReadOnly Property F1099PatrInstruction As String = "i1099ptr.pdf"
    Public ReadOnly Property F1099RInstruction As String = "i1099r.pdf"
    Public ReadOnly Property Fw2Instruction As String = "iw2w3.pdf"
    Public ReadOnly Property Fw2GInstruction As String = "iw2g.pdf"

    Public Sub New(ByVal recipient As RecipientVm)
        CurrRecipientVm = recipient
    End Sub

    ''' <summary>The form's table, e.g. IrsFormData1099Int.</summary>
    Protected MustOverride ReadOnly Property TableName As String

    ''' <summary>The form's own columns and their values, as saved by UpdateTaxData.</summary>
    Protected MustOverride Function TaxColumns() As Dictionary(Of String, Object)

    ''' <summary>An amount box's value for its column: Nothing (NULL) when blank.</summary>
    Protected Shared Function Amount(ByVal text As String) As Object
        Dim value As Decimal
        If Validation.ValidationList.TryAmount(If(text, ""), value) Then Return value
        Return Nothing
    End Function

    Private Shared Function Parameters(ParamArray values() As KeyValuePair(Of String, Object)) As SQLiteParameter()
        Return values.Select(Function(v) New SQLiteParameter("@" & v.Key, If(v.Value, DBNull.Value))).ToArray()
    End Function

    Private Shared Function P(ByVal name As String, ByVal value As Object) As KeyValuePair(Of String, Object)
        Return New KeyValuePair(Of String, Object)(name, value)
    End Function

    ''' <summary>Fills DtFiler with the payer's row (its Id and filerId columns are the payer's id).</summary>
    Public Sub RetrievePayerData(ByVal filerId As Integer)
        DtFiler = DbUtils.ExecuteSqLiteDataset(ConnectionString, QueryBuilder.GetPayerData(), Parameters(P("FilerId", filerId))).Tables(0)
    End Sub

    ''' <summary>Fills DtTax with the recipient's row (Id and RecipientId are the recipient's id).</summary>
    Public Sub RetrieveRecipientData(ByVal recipientId As Integer, ByVal filerId As Integer)
        DtTax = DbUtils.ExecuteSqLiteDataset(ConnectionString, QueryBuilder.GetRecipientData(),
            Parameters(P("RecipientId", recipientId), P("FilerId", filerId))).Tables(0)
    End Sub

    ''' <summary>Fills DtTax with the recipient's row and the columns of its form trans.</summary>
    Public Overridable Sub RetrieveTaxData(ByVal recipientId As Integer, ByVal filerId As Integer, ByVal trans As String)
        DtTax = DbUtils.ExecuteSqLiteDataset(ConnectionString, QueryBuilder.GetIrsFormTaxData(TableName),
            Parameters(P("RecipientId", recipientId), P("FilerId", filerId), P("ClientId", trans))).Tables(0)
    End Sub

    ''' <summary>
    ''' Saves the form: a new form (TransId "") gets the recipient's next transaction code, which
    ''' TransId then holds; a saved one is updated. Returns the messages of what could not be saved
    ''' (none: the caller has validated the form).
    ''' </summary>
    Public Overridable Function UpdateTaxData() As Dictionary(Of String, String)
        Dim columns = TaxColumns()
        If String.IsNullOrEmpty(TransId) Then
            TransId = InsertNewForm(TableName, RecipientId, columns)
        Else
            Dim values = columns.Select(Function(c) P(c.Key, c.Value)).ToList()
            values.AddRange({P("RecipientId", RecipientId), P("ClientId", TransId)})
            DbUtils.ExecuteSqLiteNonQuery(ConnectionString, QueryBuilder.UpdateIrsFormData(TableName, columns.Keys), Parameters(values.ToArray()))
        End If
        Return New Dictionary(Of String, String)
    End Function

    ''' <summary>
    ''' Inserts a new form of the table (its own columns) for the recipient, finished, with the
    ''' recipient's next transaction code, which is returned.
    ''' </summary>
    Public Shared Function InsertNewForm(ByVal table As String, ByVal recipientId As Long, ByVal columns As Dictionary(Of String, Object)) As String
        Dim clientId = CStr(DbUtils.ExecuteSqLiteScalar(ConnectionString, QueryBuilder.GetNextClientId(table), Parameters(P("RecipientId", recipientId))))
        Dim values = columns.Select(Function(c) P(c.Key, c.Value)).Concat({P("RecipientId", recipientId), P("ClientId", clientId), P("TaxYear", SoftwareTaxYear)})
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, QueryBuilder.InsertIrsFormData(table, columns.Keys), Parameters(values.ToArray()))
        Return clientId
    End Function

    ''' <summary>Deletes the form (RecipientId, TransId); TransId is "" afterwards.</summary>
    Public Overridable Sub Delete()
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, QueryBuilder.DeleteIrsFormData(TableName),
            Parameters(P("RecipientId", RecipientId), P("ClientId", TransId)))
        TransId = String.Empty
    End Sub

    ''' <summary>The country's name for its two-letter code, or the code when it is not in the list.</summary>
    Public Function GetCountry(ByVal code As String) As String
        Dim name = DbUtils.ExecuteSqLiteScalar(ConnectionString, QueryBuilder.GetCountryName(), Parameters(P("Code", If(code, "").Trim())))
        Return If(name Is Nothing OrElse IsDBNull(name), code, name.ToString().Trim())
    End Function

    ''' <summary>Shown when the second state's boxes are entered while the first state's are filled.</summary>
    Public Function SecondStateDataMessage() As String
        Return "The second state boxes are for the tax withheld for a second state only." & vbCrLf &
            "Enter the first state's information in the first state boxes."
    End Function
End Class
