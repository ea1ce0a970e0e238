Namespace Validation
    ''' <summary>The 1099-LTC's rules; no message means the form can be saved.</summary>
    Public Class Validator1099Ltc

        Public Function Valid(ByVal vm As IrsForm1099LtcVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' Only the gross and death benefit boxes go to CheckAmounts.
            CheckAmounts(result, New Dictionary(Of String, String) From {
                {"AmtGrossBenefits", vm.AmtGrossBenefits}, {"AmtDeathBenefits", vm.AmtDeathBenefits}})
            ' Both boxes checked gives one message, kept under IsPerDiem; neither checked passes.
            If vm.IsPerDiem AndAlso vm.IsReimbursed Then
                result.Add("IsPerDiem", "Box 3: check either per diem or reimbursed amount, not both.")
            End If
            ' This runs even for a blank TIN, so whether a blank is accepted rests on how
            ' IsValidTaxId treats its two True arguments.
            If Not ValidationTaxId.IsValidTaxId(vm.InsuredTaxId, True, True) Then
                result.Add("InsuredTaxId", "Insured's taxpayer identification number: please enter a valid TIN.")
            End If
            CheckDate(result, "DateCertified", vm.DateCertified, "Date certified")
            Return result
        End Function
    End Class
End Namespace
