Namespace Validation
    ''' <summary>The 1099-A's rules: its boxes' kinds, at least one amount (RecipientFormValidator), and its own below.</summary>
    Public Class Validator1099A
        Inherits RecipientFormValidator

        Protected Overrides Sub CheckForm(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String))
            Require(vm, result, "AcquisitionDate", "Box 1: please enter the date of the lender's acquisition or knowledge of abandonment.")
        End Sub
    End Class
End Namespace
