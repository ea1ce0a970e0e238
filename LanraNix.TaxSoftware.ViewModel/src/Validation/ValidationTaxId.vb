Namespace Validation
    ''' <summary>
    ''' Whether a tax id can be a real one. An SSN (123-45-6789 form) can't start with 000 or 666,
    ''' have 00 in the middle or 0000 at the end, repeat one digit, or be one of the well-known
    ''' sample numbers. An EIN (12-3456789 form) must have nine digits, not all the same.
    ''' </summary>
    Public NotInheritable Class ValidationTaxId
        Private Shared ReadOnly SampleSsns As String() = {"123456789", "219099999", "078051120"}

        Private Sub New()
        End Sub

        Public Shared Function IsValidTaxId(ByVal taxId As String, ByVal isSsn As Boolean, ByVal allowEmpty As Boolean) As Boolean
            Dim digits = New String(If(taxId, "").Where(Function(c) Char.IsDigit(c)).ToArray())
            If digits.Length = 0 AndAlso If(taxId, "").Trim() = "" Then Return allowEmpty
            If digits.Length <> 9 OrElse digits.Distinct().Count() = 1 Then Return False
            If Not isSsn Then Return True
            Return digits.Substring(0, 3) <> "000" AndAlso digits.Substring(0, 3) <> "666" AndAlso
                digits.Substring(3, 2) <> "00" AndAlso digits.Substring(5) <> "0000" AndAlso
                Not SampleSsns.Contains(digits)
        End Function
    End Class
End Namespace
