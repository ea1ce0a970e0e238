Namespace Validation
    ''' <summary>The 1099-SA's rules: its boxes' kinds, at least one amount (RecipientFormValidator), and its own below.</summary>
    Public Class Validator1099Sa
        Inherits RecipientFormValidator

        Protected Overrides Sub CheckForm(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String))
            Require(vm, result, "DistributionCode", "Box 3: please enter the distribution code.")
            CheckCode(vm, result, "DistributionCode", "123456", "Box 3: the distribution code is a digit from 1 to 6.")
            CheckOne(vm, result, "Box 5: check one of HSA, Archer MSA or MA MSA.", "IsHsa", "IsArcherMsa", "IsMaMsa")
        End Sub
    End Class
End Namespace
