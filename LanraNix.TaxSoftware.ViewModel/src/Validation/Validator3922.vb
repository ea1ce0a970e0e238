Namespace Validation
    ''' <summary>The 3922's rules: its boxes' kinds, at least one amount (RecipientFormValidator), and its own below.</summary>
    Public Class Validator3922
        Inherits RecipientFormValidator

        Protected Overrides Sub CheckForm(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String))
            ' Both dates are required before the order checks; the transfer date in box 7 is not
            ' required and is only compared.
            Require(vm, result, "GrantDate", "Box 1: please enter the date the option was granted.")
            Require(vm, result, "ExerciseDate", "Box 2: please enter the date the option was exercised.")
            ' The two checks chain the dates, so grant, exercise and transfer must run forward, an
            ' equal day meeting "on or after" in the messages.
            CheckNotBefore(vm, result, "GrantDate", "ExerciseDate", "Box 2: the option is exercised on or after the date it was granted (box 1).")
            CheckNotBefore(vm, result, "ExerciseDate", "TransferDate", "Box 7: the legal title is transferred on or after the date the option was exercised (box 2).")
        End Sub
    End Class
End Namespace
