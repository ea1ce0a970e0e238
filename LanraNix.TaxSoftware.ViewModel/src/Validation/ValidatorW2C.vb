Namespace Validation
    ''' <summary>
    ''' The W-2C's rules. Valid gives one message a refused box, keyed by its view-model name; no
    ''' message means the form can be saved.
    ''' </summary>
    Public Class ValidatorW2C

        Public Function Valid(ByVal vm As IrsFormW2CVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' If turns Nothing into an empty string so Trim cannot fail; an empty or blank year
            ' then fails the length test and gets the message.
            Dim year = If(vm.YearCorrected, "").Trim()
            If year.Length <> 4 OrElse Not year.All(Function(c) Char.IsDigit(c)) Then
                result.Add("YearCorrected", "Box c: please enter the tax year corrected (YYYY).")
            End If
            Dim value As Decimal
            ' Reflection picks every public property named Amt... or OtherAmt..., so a new
            ' property with either prefix is checked without a change here.
            For Each p In GetType(IrsFormW2CVm).GetProperties().Where(Function(x) x.Name.StartsWith("Amt") OrElse x.Name.StartsWith("OtherAmt"))
                Dim text = CStr(p.GetValue(vm))
                If Not String.IsNullOrWhiteSpace(text) AndAlso Not ValidationList.TryAmount(text, value) Then
                    result.Add(p.Name, p.Name & ": please enter a valid amount.")
                End If
            Next
            ' The previous SSN is checked whether or not box e is checked.
            If Not ValidationTaxId.IsValidTaxId(vm.PreviousSsn, True, True) Then
                result.Add("PreviousSsn", "Box f: please enter a valid previously reported SSN.")
            End If
            ' With box e checked, either the previous SSN or the previous name satisfies the rule;
            ' the message goes under PreviousName.
            If vm.IsCorrectedSsnName AndAlso String.IsNullOrWhiteSpace(vm.PreviousSsn) AndAlso String.IsNullOrWhiteSpace(vm.PreviousName) Then
                result.Add("PreviousName", "Box e is checked: please enter the previously reported SSN (box f) or name (box g).")
            End If
            Return result
        End Function
    End Class
End Namespace
