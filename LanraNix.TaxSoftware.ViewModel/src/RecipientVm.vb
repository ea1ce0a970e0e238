Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' A recipient of a payer: a Recipient row and its BusinessEntity row. Id is the Recipient's Id,
''' BusinessEntityId the entity's. A person has PersonName*; a company (or a person's alternate
''' name) is EntityName2, which the form controls also read as ParentCompany.
''' </summary>
Public Class RecipientVm
    Private ReadOnly _host As MdiHostVm

    Public Property Id As Integer
    Public Property BusinessEntityId As Integer
    Public Property ParentFilerVm As FilerVm
    Public Property TaxId As String = ""
    Public Property IsTaxIdSsn As Boolean = True
    Public Property EntityName2 As String = ""
    Public Property PersonNameFirst As String = ""
    Public Property PersonNameMiddle As String = ""
    Public Property PersonNameLast As String = ""
    Public Property PersonNameSuffix As String = ""
    Public Property Email As String = ""
    Public Property EntityAddress As New AddressInfo
    Public Property Phone As New PhoneNumberVm

    Public Property ParentCompany As String
        Get
            Return EntityName2
        End Get
        Set(value As String)
            EntityName2 = value
        End Set
    End Property

    ''' <summary>The person's name, or the company name when no person name is given.</summary>
    Public ReadOnly Property FullRecipientName As String
        Get
            Dim person = String.Join(" ", {PersonNameFirst, PersonNameMiddle, PersonNameLast, PersonNameSuffix}.Where(Function(s) Not String.IsNullOrWhiteSpace(s)))
            Return If(person = "", EntityName2, person)
        End Get
    End Property

    Public Sub New()
    End Sub

    ''' <summary>Reads the recipient recipientId of parentFiler; 0 gives a new recipient of parentFiler.</summary>
    Public Sub New(ByVal host As MdiHostVm, ByVal parentFiler As FilerVm, ByVal recipientId As Integer)
        _host = host
        ParentFilerVm = parentFiler
        If recipientId = 0 Then Return
        Dim p = New SQLiteParameter() {New SQLiteParameter("@RecipientId", recipientId)}
        Dim table = DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, QueryBuilder.GetRecipientById(), p).Tables(0)
        If table.Rows.Count > 0 Then Read(table.Rows(0))
    End Sub

    Friend Sub New(ByVal host As MdiHostVm, ByVal parentFiler As FilerVm, ByVal row As DataRow)
        _host = host
        ParentFilerVm = parentFiler
        Read(row)
    End Sub

    Private Sub Read(ByVal row As DataRow)
        Id = CInt(row("RecipientId"))
        BusinessEntityId = CInt(row("Id"))
        TaxId = BusinessEntityRow.ReadTaxId(row)
        IsTaxIdSsn = BusinessEntityRow.ReadIsTaxIdSsn(row)
        EntityName2 = row("EntityName2").ToString()
        PersonNameFirst = row("PersNameFirst").ToString()
        PersonNameMiddle = row("PersNameMiddle").ToString()
        PersonNameLast = row("PersNameLast").ToString()
        PersonNameSuffix = row("PersNameSuffix").ToString()
        Email = row("EMail").ToString()
        EntityAddress = BusinessEntityRow.ReadAddress(row)
        Phone = New PhoneNumberVm With {.Number = row("Phone").ToString()}
    End Sub

    ''' <summary>
    ''' Checks the recipient with RecipientAndFilerValidator and, when it passes, inserts it under
    ''' ParentFilerVm or updates it. Returns the validator's messages: empty when saved.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        Dim errors = New RecipientAndFilerValidator().Valid(Me)
        If errors.Count > 0 Then Return errors
        Dim p = BusinessEntityRow.Parameters(TaxId, IsTaxIdSsn, EntityAddress, Phone, New Dictionary(Of String, String) From {
            {"EntityName2", EntityName2}, {"PersNameFirst", PersonNameFirst}, {"PersNameMiddle", PersonNameMiddle},
            {"PersNameLast", PersonNameLast}, {"PersNameSuffix", PersonNameSuffix}, {"EMail", Email}})
        If Id = 0 Then
            Id = CInt(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, QueryBuilder.InsertRecipient(),
                p.Concat({New SQLiteParameter("@FilerId", ParentFilerVm.Id)}).ToArray()))
            BusinessEntityId = New RecipientVm(_host, ParentFilerVm, Id).BusinessEntityId
        Else
            DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.UpdateBusinessEntity(),
                p.Concat({New SQLiteParameter("@Id", BusinessEntityId)}).ToArray())
        End If
        Return errors
    End Function

    Public Sub Delete()
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, QueryBuilder.DeleteRecipient(), {New SQLiteParameter("@RecipientId", Id)})
    End Sub
End Class
