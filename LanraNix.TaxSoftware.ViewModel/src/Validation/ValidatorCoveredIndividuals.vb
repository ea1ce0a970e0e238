Namespace Validation
    ''' <summary>
    ''' The rules of the covered individuals' lines of the 1095-B and 1095-C: a filled line needs the
    ''' first and last names, a valid SSN or else a date of birth, and at least one month covered.
    ''' Messages are keyed by the line, e.g. "L17".
    ''' </summary>
    Public NotInheritable Class ValidatorCoveredIndividuals
        Private Sub New()
        End Sub

        Public Shared Sub Valid(ByVal covered As Dictionary(Of Integer, CoveredIndividualVm), ByVal result As Dictionary(Of String, String))
            For Each line In covered.Where(Function(c) Not c.Value.IsEmpty()).OrderBy(Function(c) c.Key)
                Dim c = line.Value
                Dim key = "L" & line.Key
                If String.IsNullOrWhiteSpace(c.FirstName) OrElse String.IsNullOrWhiteSpace(c.LastName) Then
                    result.Add(key, $"Line {line.Key}: please enter the covered individual's first and last names.")
                ElseIf Not ValidationTaxId.IsValidTaxId(c.Tin, True, True) Then
                    result.Add(key, $"Line {line.Key}: please enter a valid SSN or TIN.")
                ElseIf String.IsNullOrWhiteSpace(c.Tin) AndAlso CoveredIndividualVm.DateValue(c.Dob) Is Nothing Then
                    result.Add(key, $"Line {line.Key}: please enter the date of birth (MM/DD/YYYY) when there is no SSN.")
                ElseIf Not c.Covered.Values.Any(Function(v) v) Then
                    result.Add(key, $"Line {line.Key}: please check all 12 months or the months of coverage.")
                End If
            Next
        End Sub
    End Class
End Namespace
