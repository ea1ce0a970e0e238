Namespace Validation
    ''' <summary>
    ''' The 1095-B's rules: line 8 holds an origin-of-coverage code (A-G); the recipient's date of
    ''' birth and the employer's EIN are valid when given; at least one covered individual's line is
    ''' filled, and each filled one is whole (ValidatorCoveredIndividuals).
    ''' </summary>
    Public Class Validator1095B

        Public Function Valid(ByVal vm As IrsForm1095BVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            If Not IrsForm1095BVm.OriginCodes.Contains(If(vm.OriginCoverage, "").Trim().ToUpperInvariant()) Then
                result.Add("OriginCoverage", "Line 8: please enter the origin of the health coverage code (A to G).")
            End If
            If Not String.IsNullOrWhiteSpace(vm.RecipientDob) AndAlso CoveredIndividualVm.DateValue(vm.RecipientDob) Is Nothing Then
                result.Add("RecipientDob", "Line 3: please enter the date of birth as MM/DD/YYYY.")
            End If
            If Not ValidationTaxId.IsValidTaxId(vm.EmployerEin, False, True) Then
                result.Add("EmployerEin", "Line 11: please enter the employer's nine-digit EIN.")
            End If
            If vm.Covered.Values.All(Function(c) c.IsEmpty()) Then
                result.Add("Covered", "Part IV: please enter at least one covered individual.")
            End If
            ValidatorCoveredIndividuals.Valid(vm.Covered, result)
            Return result
        End Function
    End Class
End Namespace
