Namespace Validation
    ''' <summary>The 5498-SA's rules: its boxes' kinds, at least one amount (RecipientFormValidator), and its own below.</summary>
    Public Class Validator5498Sa
        Inherits RecipientFormValidator

        Protected Overrides Sub CheckForm(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String))
            CheckOne(vm, result, "Box 6: check one of HSA, Archer MSA or MA MSA.", "IsHsa", "IsArcherMsa", "IsMaMsa")
        End Sub
    End Class
End Namespace
