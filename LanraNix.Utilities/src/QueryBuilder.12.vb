Partial Public Class QueryBuilder

    ''' <summary>
    ''' The preparer row (the one copy's registration and e-file account) with the partner site of
    ''' its product key.
    ''' </summary>
    Public Shared Function GetPreparer() As String
        Return "SELECT Preparer.*, SoftwareProductKey.PartnerSite FROM Preparer
                LEFT JOIN SoftwareProductKey ON SoftwareProductKey.CodeNumber = Preparer.ProductKey
                ORDER BY Preparer.Id LIMIT 1;"
    End Function

    ''' <summary>The e-file account's values; the callers bind them as parameters.</summary>
    Public Shared Function UpdateGuid() As String
        Return "UPDATE Preparer SET InstallGuid = @InstallGuid, UserId = @Userid, ErrorLink = @ErrorLink,
                PreparerEmail = @UserEmail, IsAccountCreated = @IsAccountCreated;"
    End Function

    Public Shared Function UpdatePreparer() As String
        Return "UPDATE Preparer SET IsUsed = @IsUsed;"
    End Function

End Class
