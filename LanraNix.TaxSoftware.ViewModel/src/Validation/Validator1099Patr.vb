Namespace Validation
    ''' <summary>The 1099-PATR's rules; no message means the form can be saved.</summary>
    Public Class Validator1099Patr

        Public Function Valid(ByVal vm As IrsForm1099PatrVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' The eleven amount boxes, AmtOtherCredits among them, go to CheckAmounts as
            ' view-model name and text pairs.
            CheckAmounts(result, New Dictionary(Of String, String) From {
                {"AmtPatronage", vm.AmtPatronage}, {"AmtNonPatronage", vm.AmtNonPatronage}, {"AmtPerUnit", vm.AmtPerUnit},
                {"AmtFederalTax", vm.AmtFederalTax}, {"AmtRedemption", vm.AmtRedemption}, {"AmtDomestic", vm.AmtDomestic},
                {"AmtQualified", vm.AmtQualified}, {"AmtInvestment", vm.AmtInvestment}, {"AmtWorkCredit", vm.AmtWorkCredit},
                {"AmtAdjustment", vm.AmtAdjustment}, {"AmtOtherCredits", vm.AmtOtherCredits}})
            ' A description in OtherCredits with a blank amount is refused under the amount's key;
            ' an amount with no description passes this rule.
            If Not String.IsNullOrWhiteSpace(vm.OtherCredits) AndAlso String.IsNullOrWhiteSpace(vm.AmtOtherCredits) Then
                result.Add("AmtOtherCredits", "Box 10: please enter the amount of the other credits described.")
            End If
            ' The dictionary returned is the one handed to CheckAmounts, so its messages and this
            ' rule's sit together.
            Return result
        End Function
    End Class
End Namespace
