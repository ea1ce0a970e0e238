Namespace Validation
    ''' <summary>The 1099-S's rules: its boxes' kinds, at least one amount (RecipientFormValidator), and its own below.</summary>
    Public Class Validator1099S
        Inherits RecipientFormValidator

        Protected Overrides Sub CheckForm(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String))
            Require(vm, result, "ClosingDate", "Box 1: please enter the date of closing.")
        End Sub
    End Class
End Namespace
