Namespace Validation
    ''' <summary>The 1099-OID's rules: its boxes' kinds, at least one amount (RecipientFormValidator), and its own below.</summary>
    Public Class Validator1099Oid
        Inherits RecipientFormValidator

        Protected Overrides Sub CheckForm(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String))
            If RecipientFormVm.BoxText(vm!StateTaxWithheld1) <> "" Then Require(vm, result, "State1", "Box 12: please enter the state of the state tax withheld.")
            If RecipientFormVm.BoxText(vm!StateTaxWithheld2) <> "" Then Require(vm, result, "State2", "Box 12: please enter the second state of the state tax withheld.")
        End Sub
    End Class
End Namespace
