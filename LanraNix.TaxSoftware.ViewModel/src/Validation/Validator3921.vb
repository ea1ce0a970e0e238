Namespace Validation
    ''' <summary>The 3921's rules: its boxes' kinds, at least one amount (RecipientFormValidator), and its own below.</summary>
    Public Class Validator3921
        Inherits RecipientFormValidator

        Protected Overrides Sub CheckForm(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String))
            Require(vm, result, "GrantDate", "Box 1: please enter the date the option was granted.")
            Require(vm, result, "ExerciseDate", "Box 2: please enter the date the option was exercised.")
            CheckNotBefore(vm, result, "GrantDate", "ExerciseDate", "Box 2: the option is exercised on or after the date it was granted (box 1).")
        End Sub
    End Class
End Namespace
