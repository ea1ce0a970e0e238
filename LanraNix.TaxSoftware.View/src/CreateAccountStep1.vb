''' <summary>
''' Step 1 of the account wizard (CreateAcount): e-mail and password of the new account.
''' </summary>
Public Class CreateAccountStep1

End Class
