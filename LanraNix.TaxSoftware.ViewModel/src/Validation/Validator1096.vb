Namespace Validation
    ''' <summary>The 1096's rules: a form type chosen, amounts in the total boxes, an e-mail address that is one.</summary>
    Public Class Validator1096

        Public Function ValidForm(ByVal vm As IrsForm1096Vm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' TotalsQuery gives Nothing when it has no totals for this form type and filing
            ' method, and that counts as no form type chosen.
            If IrsForm1096Vm.TotalsQuery(vm.FormType, vm.FilingMethod) Is Nothing Then
                result.Add("FormType", "Please choose the form type of the 1096.")
            End If
            Dim value As Decimal
            ' A blank total passes; a filled one must pass TryAmount, and its message starts with
            ' the key as written.
            For Each a In {New KeyValuePair(Of String, String)("TotalAmout", vm.TotalAmout), New KeyValuePair(Of String, String)("Federal", vm.Federal)}
                If Not String.IsNullOrWhiteSpace(a.Value) AndAlso Not ValidationList.TryAmount(a.Value, value) Then result.Add(a.Key, a.Key & ": please enter a valid amount.")
            Next
            If Not String.IsNullOrWhiteSpace(vm.ContactEmail) AndAlso
                Not Text.RegularExpressions.Regex.IsMatch(vm.ContactEmail.Trim(), "^[^@\s]+@[^@\s]+\.[^@\s]+$") Then
                result.Add("ContactEmail", "Email address: please enter a valid e-mail address.")
            End If
            Return result
        End Function
    End Class
End Namespace
