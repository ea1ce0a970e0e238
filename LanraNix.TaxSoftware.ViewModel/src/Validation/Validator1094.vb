Namespace Validation
    ''' <summary>The 1094-B's rules: a transmittal sends at least one 1095-B and names the person to contact.</summary>
    Public Class Validator1094B

        Public Function Valid(ByVal vm As IrsForm1094BVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            If vm.TotalFormCount <= 0 Then result.Add("TotalFormCount", "Line 9: there is no 1095-B to transmit for this filing method.")
            If String.IsNullOrWhiteSpace(vm.ContactName) Then result.Add("ContactName", "Line 3: please enter the name of the person to contact.")
            Return result
        End Function
    End Class

    ''' <summary>
    ''' The 1094-C's rules: a transmittal sends at least one 1095-C and names the person to contact;
    ''' the EINs of lines 10 and 36-65 are valid when given, and so are the counts of lines 20 and
    ''' of Part III; a member of an aggregated group lists the other members in Part IV.
    ''' </summary>
    Public Class Validator1094C

        Private Shared Function IsCount(ByVal text As String) As Boolean
            Dim n As Integer
            Return String.IsNullOrWhiteSpace(text) OrElse (Integer.TryParse(text.Replace(",", "").Trim(), n) AndAlso n >= 0)
        End Function

        Public Function Valid(ByVal vm As IrsForm1094CVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            If vm.TotalFormCount <= 0 Then result.Add("TotalFormCount", "Line 18: there is no 1095-C to transmit.")
            If String.IsNullOrWhiteSpace(vm.ContactFirstName) OrElse String.IsNullOrWhiteSpace(vm.ContactLastName) Then
                result.Add("ContactName", "Line 7: please enter the first and last names of the person to contact.")
            End If
            If Not ValidationTaxId.IsValidTaxId(vm.ProviderEin, False, True) Then result.Add("ProviderEin", "Line 10: please enter the nine-digit EIN.")
            If Not IsCount(vm.TotalFormForAle) Then result.Add("TotalFormForAle", "Line 20: please enter a number of forms.")
            For Each m In CoveredIndividualVm.Months
                If Not IsCount(If(vm.FullTimeCount.ContainsKey(m), vm.FullTimeCount(m), "")) OrElse Not IsCount(If(vm.TotalCount.ContainsKey(m), vm.TotalCount(m), "")) Then
                    result.Add("Part3" & m, $"Part III ({m}): please enter the employee counts as numbers.")
                End If
            Next
            For Each e In vm.MemberEin.Where(Function(x) Not ValidationTaxId.IsValidTaxId(x.Value, False, True))
                result.Add("MemberEin" & e.Key, $"Line {e.Key}: please enter the nine-digit EIN.")
            Next
            If vm.IsMemberAleGroup AndAlso vm.MemberName.Values.All(Function(n) String.IsNullOrWhiteSpace(n)) Then
                result.Add("MemberName", "Part IV: please enter the other members of the aggregated ALE group.")
            End If
            Return result
        End Function
    End Class

    ''' <summary>The W-3C's rules: it sums at least one W-2C and names the person to contact and the telephone.</summary>
    Public Class ValidatorW3C

        Public Function Valid(ByVal vm As IrsFormW3CVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            If vm.W2cNum <= 0 Then result.Add("W2cNum", "Box c: there is no W-2C for this filing method.")
            If String.IsNullOrWhiteSpace(vm.ContactPerson) Then result.Add("ContactPerson", "Please enter the name of the person to contact.")
            If String.IsNullOrWhiteSpace(vm.PhoneNum) Then result.Add("PhoneNum", "Please enter the telephone number of the person to contact.")
            Return result
        End Function
    End Class
End Namespace
