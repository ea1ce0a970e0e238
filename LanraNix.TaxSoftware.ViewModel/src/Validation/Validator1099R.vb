Namespace Validation
    ''' <summary>The 1099-R's rules; no message means the form can be saved.</summary>
    Public Class Validator1099R

        Public Function Valid(ByVal vm As IrsForm1099Rvm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' Seventeen boxes go to CheckAmounts, the state and local tax and distribution boxes
            ' of both columns among them.
            CheckAmounts(result, New Dictionary(Of String, String) From {
                {"AmtGrossDistribution", vm.AmtGrossDistribution}, {"AmtTaxable", vm.AmtTaxable},
                {"AmtCapitalGain", vm.AmtCapitalGain}, {"AmtFederalTax", vm.AmtFederalTax},
                {"AmtInsurance", vm.AmtInsurance}, {"AmtSecurities", vm.AmtSecurities}, {"AmtOther", vm.AmtOther},
                {"AmtTotalContribution", vm.AmtTotalContribution}, {"AmtToIrr", vm.AmtToIrr},
                {"StateTaxWithheld1", vm.StateTaxWithheld1}, {"StateTaxWithheld2", vm.StateTaxWithheld2},
                {"StateDistribution1", vm.StateDistribution1}, {"StateDistribution2", vm.StateDistribution2},
                {"LocalTaxWithheld1", vm.LocalTaxWithheld1}, {"LocalTaxWithheld2", vm.LocalTaxWithheld2},
                {"LocalDistribution1", vm.LocalDistribution1}, {"LocalDistribution2", vm.LocalDistribution2}})
            ' Payment date and first Roth year are checked after the amounts, each under its own
            ' key.
            CheckDate(result, "PaymentDate", vm.PaymentDate, "Date of payment")
            CheckYear(result, "FirstYearOfRoth", vm.FirstYearOfRoth, "Box 11")
            ' Both percentages share one rule and message, led by the key as it stands.
            For Each p In {New KeyValuePair(Of String, String)("PercentOther", vm.PercentOther), New KeyValuePair(Of String, String)("YourPercentage", vm.YourPercentage)}
                Dim percent As Integer
                ' A blank percentage passes; a filled one is trimmed and must parse as a whole
                ' number from 0 to 100: "100" passes, while "101", "50.5" and "-1" are refused.
                If Not String.IsNullOrWhiteSpace(p.Value) AndAlso Not (Integer.TryParse(p.Value.Trim(), percent) AndAlso percent >= 0 AndAlso percent <= 100) Then
                    result.Add(p.Key, p.Key & ": please enter a whole percentage from 0 to 100.")
                End If
            Next
            ' Each state is checked against only its own column's state withholding; the state and
            ' local distribution amounts play no part in it.
            CheckState(result, "State1", vm.State1, vm.StateTaxWithheld1)
            CheckState(result, "State2", vm.State2, vm.StateTaxWithheld2)
            Return result
        End Function
    End Class
End Namespace
