Namespace Validation
    ''' <summary>
    ''' The 1095-C's rules: line 14 holds an offer code for all 12 months or for a month; every
    ''' line 14 and 16 code is one of the form's; line 15 holds amounts; the plan start month is
    ''' 00-12; and the covered individuals' lines (ValidatorCoveredIndividuals).
    ''' </summary>
    Public Class Validator1095C

        Public Function Valid(ByVal vm As IrsForm1095CVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            If Not vm.Coverage.Values.Any(Function(v) Not String.IsNullOrWhiteSpace(v)) Then
                result.Add("Coverage", "Line 14: please enter the offer of coverage code for all 12 months or for each month.")
            End If
            For Each c In vm.Coverage.Where(Function(x) Not String.IsNullOrWhiteSpace(x.Value) AndAlso Not IrsForm1095CVm.CoverageCodes.Contains(x.Value.Trim().ToUpperInvariant()))
                result.Add("Coverage" & c.Key, $"Line 14 ({c.Key}): {c.Value} is not an offer of coverage code.")
            Next
            For Each c In vm.Section4980h.Where(Function(x) Not String.IsNullOrWhiteSpace(x.Value) AndAlso Not IrsForm1095CVm.Section4980hCodes.Contains(x.Value.Trim().ToUpperInvariant()))
                result.Add("Section4980h" & c.Key, $"Line 16 ({c.Key}): {c.Value} is not a section 4980H safe harbor code.")
            Next
            Dim amount As Decimal
            For Each c In vm.Contribution.Where(Function(x) Not String.IsNullOrWhiteSpace(x.Value))
                If Not ValidationList.TryAmount(c.Value, amount) OrElse amount < 0 Then result.Add("Contribution" & c.Key, $"Line 15 ({c.Key}): please enter a valid amount.")
            Next
            Dim month As Integer
            If Not String.IsNullOrWhiteSpace(vm.StartMonth) AndAlso Not (vm.StartMonth.Trim().Length = 2 AndAlso Integer.TryParse(vm.StartMonth, month) AndAlso month >= 0 AndAlso month <= 12) Then
                result.Add("StartMonth", "Plan start month: please enter a 2-digit month, 00 to 12.")
            End If
            ValidatorCoveredIndividuals.Valid(vm.Covered, result)
            Return result
        End Function
    End Class
End Namespace
