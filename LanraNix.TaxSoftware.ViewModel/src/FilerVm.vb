Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' A payer (filer): a Filer row and its BusinessEntity row. Id is the Filer's Id, BusinessEntityId
''' the entity's. KindOfPayer and KindOfEmployer hold the description texts of KindOfPayerEnum and
''' KindOfEmployerEnum, as CompKindOfPayer/CompKindOfEmployer store them.
''' </summary>
Public Class FilerVm
    Private ReadOnly _host As MdiHostVm

    Public Property Id As Integer
    Public Property BusinessEntityId As Integer
    Public Property TaxId As String = ""
    Public Property IsTaxIdSsn As Boolean
    Public Property EntityName1 As String = ""
    Public Property EntityName2 As String = ""
    Public Property ContactPerson As String = ""
    Public Property ContactEmail As String = ""
    Public Property KindOfPayer As String = ""
    Public Property KindOfEmployer As String = ""
    Public Property EntityAddress As New AddressInfo
    Public Property Phone As New PhoneNumberVm

    ''' <summary>The payer's e-mail is its contact e-mail (CompContactEmail), as the 1096 reads it.</summary>
    Public Property Email As String
        Get
            Return ContactEmail
        End Get
        Set(value As String)
            ContactEmail = value
        End Set
    End Property

    Public ReadOnly Property FullPayerName As String
        Get
            Return Trim(EntityName1 & " " & EntityName2)
        End Get
    End Property

    Public Sub New()
    End Sub

    ''' <summary>Reads the payer filerId; the callers pass String.Empty as text, which is not used.</summary>
    Public Sub New(ByVal host As MdiHostVm, ByVal filerId As Integer, ByVal text As String)
        _host = host
        Dim p = New SQLiteParameter() {New SQLiteParameter("@FilerId", filerId)}
        Dim table = DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, QueryBuilder.GetFilerById(), p).Tables(0)
        If table.Rows.Count > 0 Then Read(table.Rows(0))
    End Sub

    Friend Sub New(ByVal host As MdiHostVm, ByVal row As DataRow)
        _host = host
        Read(row)
    End Sub

    Private Sub Read(ByVal row As DataRow)
        Id = CInt(row("FilerId"))
        BusinessEntityId = CInt(row("Id"))
        TaxId = BusinessEntityRow.ReadTaxId(row)
        IsTaxIdSsn = BusinessEntityRow.ReadIsTaxIdSsn(row)
        EntityName1 = row("EntityName1").ToString()
        EntityName2 = row("EntityName2").ToString()
        ContactPerson = row("CompContactName").ToString()
        ContactEmail = row("CompContactEmail").ToString()
        KindOfPayer = row("CompKindOfPayer").ToString()
        KindOfEmployer = row("CompKindOfEmployer").ToString()
        EntityAddress = BusinessEntityRow.ReadAddress(row)
        Phone = New PhoneNumberVm With {.Number = row("Phone").ToString()}
    End Sub

    ''' <summary>
    ''' Checks the payer with RecipientAndFilerValidator and, when it passes, inserts or updates it
    ''' and refreshes the host's Filers. Returns the validator's messages: empty when saved.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        Dim errors = New RecipientAndFilerValidator().Valid(Me)
        If errors.Count > 0 Then Return errors
        Dim p = BusinessEntityRow.Parameters(TaxId, IsTaxIdSsn, EntityAddress, Phone, New Dictionary(Of String, String) From {
            {"EntityName1", EntityName1}, {"EntityName2", EntityName2}, {"CompContactName", ContactPerson},
            {"CompContactEmail", ContactEmail}, {"CompKindOfPayer", KindOfPayer}, {"CompKindOfEmployer", KindOfEmployer}})
        If Id = 0 Then
            Id = CInt(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, QueryBuilder.InsertFiler(), p))
            BusinessEntityId = New FilerVm(_host, Id, String.Empty).BusinessEntityId
        Else
            DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.UpdateBusinessEntity(),
                p.Concat({New SQLiteParameter("@Id", BusinessEntityId)}).ToArray())
        End If
        If _host IsNot Nothing Then _host.GetFilers()
        Return errors
    End Function

    ''' <summary>Deletes the payer with its recipients and state ids.</summary>
    Public Sub Delete()
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.DeleteFiler(), {New SQLiteParameter("@FilerId", Id)})
        If _host IsNot Nothing Then _host.GetFilers()
    End Sub

    Public Function GetRecipients() As List(Of RecipientVm)
        Dim p = New SQLiteParameter() {New SQLiteParameter("@FilerId", Id)}
        Dim table = DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, QueryBuilder.GetRecipientsByFiler(), p).Tables(0)
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) New RecipientVm(_host, Me, r)).ToList()
    End Function
End Class
