Namespace Validation
    ''' <summary>The 1098-E's rules: its boxes' kinds and at least one amount (RecipientFormValidator).</summary>
    Public Class Validator1098E
        Inherits RecipientFormValidator
    End Class
End Namespace
