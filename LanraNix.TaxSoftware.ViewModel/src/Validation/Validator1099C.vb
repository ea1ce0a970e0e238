Namespace Validation
    ''' <summary>The 1099-C's rules: its boxes' kinds, at least one amount (RecipientFormValidator), and its own below.</summary>
    Public Class Validator1099C
        Inherits RecipientFormValidator

        Protected Overrides Sub CheckForm(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String))
            Require(vm, result, "EventDate", "Box 1: please enter the date of the identifiable event.")
            CheckCode(vm, result, "EventCode", "ABCDEFGH", "Box 6: the identifiable event code is a letter from A to H.")
        End Sub
    End Class
End Namespace
