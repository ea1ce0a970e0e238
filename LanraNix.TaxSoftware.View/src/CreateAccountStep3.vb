''' <summary>
''' Step 3 of the account wizard (CreateAcount): the details to review, then the account's free filings and cost.
''' </summary>
Public Class CreateAccountStep3

End Class
