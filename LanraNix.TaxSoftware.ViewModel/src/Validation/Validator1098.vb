Namespace Validation
    ''' <summary>The 1098's rules: its boxes' kinds, at least one amount (RecipientFormValidator), and its own below.</summary>
    Public Class Validator1098
        Inherits RecipientFormValidator

        Protected Overrides Sub CheckForm(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String))
            ' Box 8 gives the property's address only when it is not the payer's/borrower's (box 7).
            If vm!IsSameAddress IsNot Nothing AndAlso CBool(vm!IsSameAddress) AndAlso
                {"PropertyAddress1", "PropertyAddress2", "PropertyAddress3"}.Any(Function(c) RecipientFormVm.BoxText(vm(c)) <> "") Then
                result.Add("PropertyAddress1", "Box 8: leave the property's address blank when box 7 is checked.")
            End If
        End Sub
    End Class
End Namespace
