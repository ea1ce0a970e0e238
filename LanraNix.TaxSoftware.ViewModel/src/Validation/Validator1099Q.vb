Namespace Validation
    ''' <summary>The 1099-Q's rules: its boxes' kinds, at least one amount (RecipientFormValidator), and its own below.</summary>
    Public Class Validator1099Q
        Inherits RecipientFormValidator

        Protected Overrides Sub CheckForm(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String))
            CheckOne(vm, result, "Box 5: check one of private, state or Coverdell ESA.", "IsPrivateProgram", "IsStateProgram", "IsCoverdellEsa")
        End Sub
    End Class
End Namespace
