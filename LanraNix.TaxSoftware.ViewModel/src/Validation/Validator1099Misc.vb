Namespace Validation
    ''' <summary>The 1099-MISC's rules; no message means the form can be saved.</summary>
    Public Class Validator1099Misc

        Public Function Valid(ByVal vm As IrsForm1099MiscVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' Seventeen boxes go in, both columns' state withholding and state income among them,
            ' each as its view-model name and text.
            Dim amounts As New Dictionary(Of String, String) From {
                {"Rents", vm.Rents}, {"Royalties", vm.Royalties}, {"OtherIncome", vm.OtherIncome},
                {"FederalTaxWithheld", vm.FederalTaxWithheld}, {"FishingBoatProceeds", vm.FishingBoatProceeds},
                {"PmtMedicalAndHealthCare", vm.PmtMedicalAndHealthCare}, {"NonEmployeeCompensation", vm.NonEmployeeCompensation},
                {"PmtSubstituteInLieuOfDivOrInt", vm.PmtSubstituteInLieuOfDivOrInt}, {"CropInsuranceProceeds", vm.CropInsuranceProceeds},
                {"PmtExcessGoldenParachute", vm.PmtExcessGoldenParachute}, {"PmtGrossProceedsToAttorney", vm.PmtGrossProceedsToAttorney},
                {"Section409ADeferrals", vm.Section409ADeferrals}, {"Section409AIncome", vm.Section409AIncome},
                {"StateTaxWithheld1", vm.StateTaxWithheld1}, {"StateTaxWithheld2", vm.StateTaxWithheld2},
                {"StateIncome1", vm.StateIncome1}, {"StateIncome2", vm.StateIncome2}}
            ' Box 9 (direct sales of $5,000 or more) is a check box only: it stands for an amount.
            If vm.HasPayerMadeDirectSalesGt5000 Then amounts("HasPayerMadeDirectSalesGt5000") = "0"
            ' When box 9 is checked, the list carries an eighteenth entry whose text is "0", so a
            ' form with only box 9 checked still hands CheckAmounts a filled entry; unchecked,
            ' that key is absent.
            CheckAmounts(result, amounts)
            ' The state keys here are StateCode1 and StateCode2, the view model's names for the
            ' state, each tied to its own column's withholding.
            CheckState(result, "StateCode1", vm.StateCode1, vm.StateTaxWithheld1)
            CheckState(result, "StateCode2", vm.StateCode2, vm.StateTaxWithheld2)
            Return result
        End Function
    End Class
End Namespace
