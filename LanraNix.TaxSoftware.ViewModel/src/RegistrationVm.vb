''' <summary>
''' The product key and registration of this copy. A key is valid only when it is one of the
''' SoftwareProductKey rows of the edition; the Preparer row keeps the applied key and whether the
''' copy has been registered.
''' </summary>
Public Class RegistrationVm
    Inherits BaseVm

    Public ReadOnly Property EmailAndKey As String = "Your product key and e-mail address have been applied."
    Public ReadOnly Property ProdKeyOnly As String = "Your product key has been applied."

    Public ReadOnly Property SoftwareName As String
        Get
            Return SoftwareTitle
        End Get
    End Property

    ''' <summary>True when the key (spaces aside) is one of the edition's (acronym's) product keys.</summary>
    Public Function ValidateProductKey(ByVal productKey As String, ByVal acronym As String) As Boolean
        Dim n = DbUtils.ExecuteSqLiteScalar(ConnectionString, "SELECT COUNT(*) FROM SoftwareProductKey
            WHERE REPLACE(CodeNumber, ' ', '') = @Key AND SoftwareTitle = @Acronym;",
            New SQLiteParameter() {New SQLiteParameter("@Key", productKey.Replace(" ", "")), New SQLiteParameter("@Acronym", acronym)})
        Return productKey.Trim() <> "" AndAlso CLng(n) > 0
    End Function

    Public Sub UpdateProductKey(ByVal productKey As String, ByVal softwareName As String, ByVal acronym As String, ByVal email As String)
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "UPDATE Preparer SET ProductKey = @Key, SoftwareTitle = @Title,
            ProductName = @Acronym, PreparerEmail = COALESCE(NULLIF(@Email, ''), PreparerEmail);",
            New SQLiteParameter() {New SQLiteParameter("@Key", StringUtil.FormatProductKey(productKey.Replace(" ", ""))),
                                   New SQLiteParameter("@Title", softwareName), New SQLiteParameter("@Acronym", acronym),
                                   New SQLiteParameter("@Email", email)})
    End Sub

    ''' <summary>True when the stored key is one of the edition's product keys.</summary>
    Public Function CheckProductKey() As Boolean
        Dim n = DbUtils.ExecuteSqLiteScalar(ConnectionString, "SELECT COUNT(*) FROM Preparer INNER JOIN SoftwareProductKey
            ON SoftwareProductKey.CodeNumber = Preparer.ProductKey AND SoftwareProductKey.SoftwareTitle = Preparer.ProductName;")
        Return CLng(n) > 0
    End Function

    ''' <summary>Records the registration of a copy whose key has been applied.</summary>
    Public Sub HasRegistered()
        If Not CheckProductKey() Then Return
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, "UPDATE Preparer SET IsRegistered = 1;")
    End Sub
End Class
