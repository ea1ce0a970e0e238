Namespace Validation
    ''' <summary>The 1099-CAP's rules: its boxes' kinds, at least one amount (RecipientFormValidator), and its own below.</summary>
    Public Class Validator1099Cap
        Inherits RecipientFormValidator

        Protected Overrides Sub CheckForm(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String))
            Require(vm, result, "SaleDate", "Box 1: please enter the date of sale or exchange.")
        End Sub
    End Class
End Namespace
