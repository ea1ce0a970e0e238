''' <summary>
''' Step 2 of the account wizard (CreateAcount): the contact details sent to the e-file service.
''' </summary>
Public Class CreateAccountStep2

End Class
