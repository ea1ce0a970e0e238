Namespace Validation
    ''' <summary>
    ''' The 1099-B's rules: amounts in the amount boxes, at least one of them, dates written
    ''' MM/DD/YYYY, a sale not before the purchase, state tax with its state.
    ''' </summary>
    Public Class Validator1099B

        Public Function Valid(ByVal vm As IrsForm1099BVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            FormRules.CheckAmounts(result, New Dictionary(Of String, String) From {
                {"AmtProceeds", vm.AmtProceeds}, {"AmtCost", vm.AmtCost}, {"AmtMarketDiscount", vm.AmtMarketDiscount},
                {"AmtWashSales", vm.AmtWashSales}, {"AmtFederalTax", vm.AmtFederalTax},
                {"AmtCurrentClosedContract", vm.AmtCurrentClosedContract}, {"AmtPriorOpenContract", vm.AmtPriorOpenContract},
                {"AmtCurrentOpenContract", vm.AmtCurrentOpenContract}, {"AmtAggregateProfit", vm.AmtAggregateProfit},
                {"AmtBartering", vm.AmtBartering}}, True)
            FormRules.CheckAmounts(result, New Dictionary(Of String, String) From {
                {"StateTaxWithheld1", vm.StateTaxWithheld1}, {"StateTaxWithheld2", vm.StateTaxWithheld2}}, False)
            Dim acquired = IrsForm1099BVm.DateOf(vm.DateAcquired), sold = IrsForm1099BVm.DateOf(vm.DateSold)
            If Not String.IsNullOrWhiteSpace(vm.DateAcquired) AndAlso acquired Is Nothing Then
                result.Add("DateAcquired", "Box 1b: please enter the date acquired as MM/DD/YYYY.")
            End If
            If Not String.IsNullOrWhiteSpace(vm.DateSold) AndAlso sold Is Nothing Then
                result.Add("DateSold", "Box 1c: please enter the date sold as MM/DD/YYYY.")
            End If
            If acquired IsNot Nothing AndAlso sold IsNot Nothing AndAlso CDate(sold) < CDate(acquired) Then
                result.Add("DateSold", "Box 1c: the date sold cannot be before the date acquired.")
            End If
            FormRules.CheckStates(result, vm, "Box 14")
            Return result
        End Function
    End Class
End Namespace
