Namespace Validation
    ''' <summary>The 5498-ESA's rules: its boxes' kinds and at least one amount (RecipientFormValidator).</summary>
    Public Class Validator5498Esa
        Inherits RecipientFormValidator
    End Class
End Namespace
