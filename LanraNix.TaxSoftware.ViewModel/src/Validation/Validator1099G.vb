Namespace Validation
    ''' <summary>
    ''' The 1099-G's rules: amounts in the amount boxes, at least one of them, a year in box 3,
    ''' state tax with its state.
    ''' </summary>
    Public Class Validator1099G

        Public Function Valid(ByVal vm As IrsForm1099GVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            CheckAmounts(result, New Dictionary(Of String, String) From {
                {"AmtUnemployment", vm.AmtUnemployment}, {"AmtStateRefunds", vm.AmtStateRefunds},
                {"AmtFederalTax", vm.AmtFederalTax}, {"AmtRtaa", vm.AmtRtaa}, {"AmtGrants", vm.AmtGrants},
                {"AmtAgriculture", vm.AmtAgriculture}, {"AmtMarketGain", vm.AmtMarketGain},
                {"StateTaxWithheld1", vm.StateTaxWithheld1}, {"StateTaxWithheld2", vm.StateTaxWithheld2}})
            CheckYear(result, "Box2TaxYear", vm.Box2TaxYear, "Box 3")
            CheckState(result, "State1", vm.State1, vm.StateTaxWithheld1)
            CheckState(result, "State2", vm.State2, vm.StateTaxWithheld2)
            Return result
        End Function
    End Class
End Namespace
