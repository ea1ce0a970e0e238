Namespace Validation
    ''' <summary>
    ''' The rules the form validators share: amount boxes that must hold amounts, a form that needs
    ''' at least one amount, and state tax that needs its state. Each refusal is added to result,
    ''' keyed by the view-model name of the box.
    ''' </summary>
    Friend NotInheritable Class FormRules
        Private Sub New()
        End Sub

        ''' <summary>Refuses every filled box that is not an amount; with requireOne, refuses a form with none.</summary>
        Friend Shared Sub CheckAmounts(ByVal result As Dictionary(Of String, String), ByVal amounts As Dictionary(Of String, String), ByVal requireOne As Boolean)
            Dim value As Decimal
            For Each a In amounts.Where(Function(x) Not String.IsNullOrWhiteSpace(x.Value))
                If Not ValidationList.TryAmount(a.Value, value) Then result.Add(a.Key, a.Key & ": please enter a valid amount.")
            Next
            If requireOne AndAlso amounts.All(Function(x) String.IsNullOrWhiteSpace(x.Value)) Then
                result.Add("Amounts", "Please enter at least one amount.")
            End If
        End Sub

        ''' <summary>Refuses state tax withheld with no state.</summary>
        Friend Shared Sub CheckStates(ByVal result As Dictionary(Of String, String), ByVal vm As BaseIrsFormVm, ByVal box As String)
            If Not String.IsNullOrWhiteSpace(vm.StateTaxWithheld1) AndAlso String.IsNullOrWhiteSpace(vm.State1) Then
                result.Add("State1", box & ": please enter the state of the state tax withheld.")
            End If
            If Not String.IsNullOrWhiteSpace(vm.StateTaxWithheld2) AndAlso String.IsNullOrWhiteSpace(vm.State2) Then
                result.Add("State2", box & ": please enter the second state of the state tax withheld.")
            End If
        End Sub
    End Class
End Namespace
