Namespace Validation
    ''' <summary>The 1099-DIV's rules: amounts in the amount boxes, at least one of them, state tax with its state.</summary>
    Public Class Validator1099Div

        Public Function Valid(ByVal vm As IrsForm1099DivVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' The seventeen amount boxes, both state withholdings among them, go to CheckAmounts
            ' as pairs of view-model name and text.
            CheckAmounts(result, New Dictionary(Of String, String) From {
                {"TotalDividends", vm.TotalDividends}, {"QualifiedDividends", vm.QualifiedDividends},
                {"TotalCapital", vm.TotalCapital}, {"Sec1250Gain", vm.Sec1250Gain}, {"Sec1202Gain", vm.Sec1202Gain},
                {"Collectibles", vm.Collectibles}, {"NonDividend", vm.NonDividend}, {"FederalTax", vm.FederalTax},
                {"Section199A", vm.Section199A}, {"Expenses", vm.Expenses}, {"ForeignTax", vm.ForeignTax},
                {"CashLiquidation", vm.CashLiquidation}, {"NonCashLiquidation", vm.NonCashLiquidation},
                {"ExemptInterest", vm.ExemptInterest}, {"BondInterest", vm.BondInterest},
                {"StateTaxWithheld1", vm.StateTaxWithheld1}, {"StateTaxWithheld2", vm.StateTaxWithheld2}})
            ' Each state is paired with its own withholding text, so the first and second state
            ' columns are checked apart, under the keys State1 and State2.
            CheckState(result, "State1", vm.State1, vm.StateTaxWithheld1)
            CheckState(result, "State2", vm.State2, vm.StateTaxWithheld2)
            ' No entry in the dictionary means no rule refused the form.
            Return result
        End Function
    End Class
End Namespace
