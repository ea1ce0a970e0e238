Namespace Validation
    ''' <summary>
    ''' The 1099-G's rules: amounts in the amount boxes, at least one of them, a four-digit year in
    ''' box 3, state tax with its state.
    ''' </summary>
    Public Class Validator1099G

        Public Function Valid(ByVal vm As IrsForm1099GVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            FormRules.CheckAmounts(result, New Dictionary(Of String, String) From {
                {"AmtUnemployment", vm.AmtUnemployment}, {"AmtStateRefunds", vm.AmtStateRefunds},
                {"AmtFederalTax", vm.AmtFederalTax}, {"AmtRtaa", vm.AmtRtaa}, {"AmtGrants", vm.AmtGrants},
                {"AmtAgriculture", vm.AmtAgriculture}, {"AmtMarketGain", vm.AmtMarketGain}}, True)
            FormRules.CheckAmounts(result, New Dictionary(Of String, String) From {
                {"StateTaxWithheld1", vm.StateTaxWithheld1}, {"StateTaxWithheld2", vm.StateTaxWithheld2}}, False)
            If Not String.IsNullOrWhiteSpace(vm.Box2TaxYear) AndAlso Not Text.RegularExpressions.Regex.IsMatch(vm.Box2TaxYear.Trim(), "^(19|20)\d\d$") Then
                result.Add("Box2TaxYear", "Box 3: please enter the tax year of the refund as four digits.")
            End If
            FormRules.CheckStates(result, vm, "Box 10a")
            Return result
        End Function
    End Class
End Namespace
