Namespace Validation
    ''' <summary>
    ''' The W-2's rules. Valid gives one message a refused box, keyed by its view-model name; no
    ''' message means the form can be saved.
    ''' </summary>
    Public Class W2Validator

        ''' <summary>
        ''' The checks run in a fixed order: amount format, then the all-blank rule, then box 12
        ''' pairs, then state codes. Their keys never repeat across checks, so Dictionary.Add cannot
        ''' throw here.
        ''' </summary>
        Public Function Valid(ByVal vm As IrsFormW2Vm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' The keys are both the view-model property names and the error keys, and the values
            ' are each box's raw text. A new amount box must be listed here to be format-checked
            ' and to count toward the at-least-one rule.
            Dim amounts As New Dictionary(Of String, String) From {
                {"Wages", vm.Wages}, {"FedTax", vm.FedTax}, {"SsWages", vm.SsWages}, {"SsTax", vm.SsTax},
                {"MedicareWagesTips", vm.MedicareWagesTips}, {"MedicareTax", vm.MedicareTax}, {"SsTips", vm.SsTips},
                {"AllocatedTips", vm.AllocatedTips}, {"DependentCareBenefits", vm.DependentCareBenefits},
                {"NonqualifiedPlans", vm.NonqualifiedPlans}, {"AmtA", vm.AmtA}, {"AmtB", vm.AmtB}, {"AmtC", vm.AmtC}, {"AmtD", vm.AmtD},
                {"OtherAmtLine1", vm.OtherAmtLine1}, {"OtherAmtLine2", vm.OtherAmtLine2}, {"OtherAmtLine3", vm.OtherAmtLine3},
                {"StateWages1", vm.StateWages1}, {"StateWages2", vm.StateWages2}, {"StateIncome1", vm.StateIncome1},
                {"StateIncome2", vm.StateIncome2}, {"LocalWages1", vm.LocalWages1}, {"LocalWages2", vm.LocalWages2},
                {"LocalIncome1", vm.LocalIncome1}, {"LocalIncome2", vm.LocalIncome2}}
            Dim value As Decimal
            ' Blank boxes are skipped, so an empty box is never refused here; only text that
            ' ValidationList.TryAmount rejects is.
            For Each a In amounts.Where(Function(x) Not String.IsNullOrWhiteSpace(x.Value))
                If Not ValidationList.TryAmount(a.Value, value) Then result.Add(a.Key, a.Key & ": please enter a valid amount.")
            Next
            ' This fires only when all 25 boxes, box 12 and state/local included, are blank. A
            ' form with just AmtA filled passes, and a form with any text, valid or not, never
            ' gets this message.
            If amounts.All(Function(x) String.IsNullOrWhiteSpace(x.Value)) Then
                result.Add("Amounts", "Please enter at least one amount.")
            End If
            ' Box 12: a code and its amount go together.
            For Each box In {Tuple.Create("A", vm.CodeA, vm.AmtA), Tuple.Create("B", vm.CodeB, vm.AmtB),
                             Tuple.Create("C", vm.CodeC, vm.AmtC), Tuple.Create("D", vm.CodeD, vm.AmtD)}
                ' This is true when exactly one of code and amount is blank. Code D with no
                ' amount, or amount 100 with no code, is refused; both blank or both filled
                ' passes.
                If String.IsNullOrWhiteSpace(box.Item2) <> String.IsNullOrWhiteSpace(box.Item3) Then
                    ' LCase gives "Box 12c" for box "C". The error is keyed CodeC, so it never
                    ' collides with an AmtC format error.
                    result.Add("Code" & box.Item1, "Box 12" & LCase(box.Item1) & ": please enter both the code and its amount.")
                End If
            Next
            ' Boxes 15-17: state amounts need their state.
            If String.IsNullOrWhiteSpace(vm.StateCode1) AndAlso {vm.StateWages1, vm.StateIncome1}.Any(Function(x) Not String.IsNullOrWhiteSpace(x)) Then
                ' This fires only when state 1's code is blank and its wages or income has text; a
                ' code with no amounts passes.
                result.Add("StateCode1", "Box 15: please enter the state of the state wages and tax.")
            End If
            ' The second state slot is checked on its own, so an error in slot 1 does not hide one
            ' here.
            If String.IsNullOrWhiteSpace(vm.StateCode2) AndAlso {vm.StateWages2, vm.StateIncome2}.Any(Function(x) Not String.IsNullOrWhiteSpace(x)) Then
                result.Add("StateCode2", "Box 15: please enter the second state of the state wages and tax.")
            End If
            ' An empty dictionary means every rule passed. One box can show up under two keys:
            ' AmtA text that TryAmount rejects, with CodeA blank, gives both AmtA and CodeA.
            Return result
        End Function
    End Class
End Namespace
