Namespace Validation
    ''' <summary>The rules the form validators share: amounts, dates and years.</summary>
    Friend Module FormRules

        ''' <summary>One message for each amount box that holds no amount; one when every box is blank.</summary>
        Friend Sub CheckAmounts(ByVal result As Dictionary(Of String, String), ByVal amounts As Dictionary(Of String, String))
            Dim value As Decimal
            For Each a In amounts.Where(Function(x) Not String.IsNullOrWhiteSpace(x.Value))
                If Not ValidationList.TryAmount(a.Value, value) Then result.Add(a.Key, a.Key & ": please enter a valid amount.")
            Next
            If amounts.All(Function(x) String.IsNullOrWhiteSpace(x.Value)) Then
                result.Add("Amounts", "Please enter at least one amount.")
            End If
        End Sub

        ''' <summary>A date box: blank, or a date from 01/01/1900 to 12/31 of the tax year (any date when not inTaxYear).</summary>
        Friend Sub CheckDate(ByVal result As Dictionary(Of String, String), ByVal key As String, ByVal text As String, ByVal box As String,
                             Optional ByVal inTaxYear As Boolean = True)
            If String.IsNullOrWhiteSpace(text) Then Return
            Dim value As Date
            If Not TryDate(text, value) Then
                result.Add(key, "Invalid date format in " & box & ".")
            ElseIf inTaxYear AndAlso (value < New Date(1900, 1, 1) OrElse value > New Date(BaseVm.SoftwareTaxYear, 12, 31)) Then
                result.Add(key, box & " has to be between 01/01/1900 and 12/31/" & BaseVm.SoftwareTaxYear & ".")
            End If
        End Sub

        ''' <summary>A year box: blank, or a year from 1900 to the tax year.</summary>
        Friend Sub CheckYear(ByVal result As Dictionary(Of String, String), ByVal key As String, ByVal text As String, ByVal box As String)
            If String.IsNullOrWhiteSpace(text) Then Return
            Dim year As Integer
            If Not Integer.TryParse(text.Trim(), year) OrElse year < 1900 OrElse year > BaseVm.SoftwareTaxYear Then
                result.Add(key, "The year in " & box & " is incorrect.")
            End If
        End Sub

        ''' <summary>A state's tax withheld needs its state.</summary>
        Friend Sub CheckState(ByVal result As Dictionary(Of String, String), ByVal key As String, ByVal state As String, ByVal withheld As String)
            If Not String.IsNullOrWhiteSpace(withheld) AndAlso String.IsNullOrWhiteSpace(state) Then
                result.Add(key, "Please enter the state of the state tax withheld.")
            End If
        End Sub
    End Module
End Namespace
