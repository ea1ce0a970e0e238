Namespace Validation
    ''' <summary>
    ''' The 1099-B's rules: amounts in the amount boxes, at least one of them, dates written
    ''' MM/DD/YYYY, a sale not before the purchase, state tax with its state.
    ''' </summary>
    Public Class Validator1099B

        Public Function Valid(ByVal vm As IrsForm1099BVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' All twelve amount boxes, state withholdings included, go to CheckAmounts before the
            ' date and state rules.
            CheckAmounts(result, New Dictionary(Of String, String) From {
                {"AmtProceeds", vm.AmtProceeds}, {"AmtCost", vm.AmtCost}, {"AmtMarketDiscount", vm.AmtMarketDiscount},
                {"AmtWashSales", vm.AmtWashSales}, {"AmtFederalTax", vm.AmtFederalTax},
                {"AmtCurrentClosedContract", vm.AmtCurrentClosedContract}, {"AmtPriorOpenContract", vm.AmtPriorOpenContract},
                {"AmtCurrentOpenContract", vm.AmtCurrentOpenContract}, {"AmtAggregateProfit", vm.AmtAggregateProfit},
                {"AmtBartering", vm.AmtBartering}, {"StateTaxWithheld1", vm.StateTaxWithheld1}, {"StateTaxWithheld2", vm.StateTaxWithheld2}})
            ' Each date is checked on its own first, so a malformed one is reported under its own
            ' key before the two are compared.
            CheckDate(result, "DateAcquired", vm.DateAcquired, "Box 1b")
            CheckDate(result, "DateSold", vm.DateSold, "Box 1c")
            Dim acquired, sold As Date
            ' The ContainsKey guards keep a refused date out of the comparison and keep Add from
            ' meeting a DateSold key already present, which would throw; a blank date fails
            ' TryDate and skips the test.
            If Not result.ContainsKey("DateAcquired") AndAlso Not result.ContainsKey("DateSold") AndAlso
                TryDate(vm.DateAcquired, acquired) AndAlso TryDate(vm.DateSold, sold) AndAlso sold < acquired Then
                ' Only a sale strictly before the purchase is refused, so selling on the same day
                ' passes.
                result.Add("DateSold", "Box 1c: the date sold cannot be before the date acquired.")
            End If
            CheckState(result, "State1", vm.State1, vm.StateTaxWithheld1)
            CheckState(result, "State2", vm.State2, vm.StateTaxWithheld2)
            Return result
        End Function
    End Class
End Namespace
