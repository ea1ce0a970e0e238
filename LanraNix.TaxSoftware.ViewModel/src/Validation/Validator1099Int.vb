Namespace Validation
    ''' <summary>
    ''' The 1099-INT's rules. Valid gives one message a refused box, keyed by its view-model name;
    ''' no message means the form can be saved.
    ''' </summary>
    Public Class Validator1099Int

        Public Function Valid(ByVal vm As IrsForm1099IntVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' The fourteen amount boxes, both state withholdings included, sit in one dictionary
            ' so the format loop and the at-least-one test read the same list.
            Dim amounts As New Dictionary(Of String, String) From {
                {"InterestIncome", vm.InterestIncome}, {"EarlyWithdrawal", vm.EarlyWithdrawal},
                {"UsSavingsAndTreas", vm.UsSavingsAndTreas}, {"FederalIncome", vm.FederalIncome},
                {"Investment", vm.Investment}, {"ForeignTax", vm.ForeignTax}, {"TaxExempt", vm.TaxExempt},
                {"SpecifiedPrivate", vm.SpecifiedPrivate}, {"MarketDiscount", vm.MarketDiscount},
                {"BondPremium", vm.BondPremium}, {"BondPremiumOnTreasury", vm.BondPremiumOnTreasury},
                {"BondPremiumOnTaxExempt", vm.BondPremiumOnTaxExempt},
                {"StateTaxWithheld1", vm.StateTaxWithheld1}, {"StateTaxWithheld2", vm.StateTaxWithheld2}}
            Dim value As Decimal
            ' Blank boxes are skipped here; a filled box that TryAmount refuses gets one message
            ' under its own name, which also starts the message text.
            For Each a In amounts.Where(Function(x) Not String.IsNullOrWhiteSpace(x.Value))
                If Not ValidationList.TryAmount(a.Value, value) Then result.Add(a.Key, a.Key & ": please enter a valid amount.")
            Next
            ' A box with a malformed amount still counts as filled, so it gets its format message
            ' but no "Amounts" message; this is added only when all fourteen are blank.
            If amounts.All(Function(x) String.IsNullOrWhiteSpace(x.Value)) Then
                result.Add("Amounts", "Please enter at least one amount.")
            End If
            ' The RTN is trimmed and must be exactly nine digits: "12345678" or "12345678X" is
            ' refused, and a blank RTN passes.
            If Not String.IsNullOrWhiteSpace(vm.PayerRtn) AndAlso Not (vm.PayerRtn.Trim().Length = 9 AndAlso vm.PayerRtn.Trim().All(Function(c) Char.IsDigit(c))) Then
                result.Add("PayerRtn", "Payer's RTN: please enter the nine digits of the routing number.")
            End If
            ' A state tax amount without its state is refused, but a state with no amount passes.
            If Not String.IsNullOrWhiteSpace(vm.StateTaxWithheld1) AndAlso String.IsNullOrWhiteSpace(vm.State1) Then
                result.Add("State1", "Box 15: please enter the state of the state tax withheld.")
            End If
            If Not String.IsNullOrWhiteSpace(vm.StateTaxWithheld2) AndAlso String.IsNullOrWhiteSpace(vm.State2) Then
                result.Add("State2", "Box 15: please enter the second state of the state tax withheld.")
            End If
            Return result
        End Function
    End Class
End Namespace
