Namespace Validation
    ''' <summary>
    ''' The W-2G's rules. Valid gives one message a refused box, keyed by its view-model name; no
    ''' message means the form can be saved.
    ''' </summary>
    Public Class ValidatorW2G

        Public Function Valid(ByVal vm As IrsFormW2GVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' The seven amount boxes sit in one dictionary so a single loop checks their format.
            Dim amounts As New Dictionary(Of String, String) From {
                {"AmtReportWinnings", vm.AmtReportWinnings}, {"AmtFederalTax", vm.AmtFederalTax}, {"AmtWagerWinnings", vm.AmtWagerWinnings},
                {"StateWinnings", vm.StateWinnings}, {"StateTaxWithheld", vm.StateTaxWithheld},
                {"LocalWinnings", vm.LocalWinnings}, {"LocalTaxWithheld", vm.LocalTaxWithheld}}
            Dim value As Decimal
            ' Blank boxes are skipped, so a blank AmtReportWinnings never gets a format message
            ' here; the required test below then adds the only one, and Add never meets that key
            ' twice.
            For Each a In amounts.Where(Function(x) Not String.IsNullOrWhiteSpace(x.Value))
                If Not ValidationList.TryAmount(a.Value, value) Then result.Add(a.Key, a.Key & ": please enter a valid amount.")
            Next
            If String.IsNullOrWhiteSpace(vm.AmtReportWinnings) Then
                result.Add("AmtReportWinnings", "Box 1: please enter the reportable winnings.")
            End If
            ' A blank date passes; a filled one is refused when DateWonValue gives no value for
            ' it.
            If Not String.IsNullOrWhiteSpace(vm.DateWon) AndAlso Not vm.DateWonValue().HasValue Then
                result.Add("DateWon", "Box 2: please enter the date won as MM/DD/YYYY.")
            End If
            ' State winnings or state tax without the state name are refused; the local boxes are
            ' not tied to it.
            If String.IsNullOrWhiteSpace(vm.StateName) AndAlso {vm.StateWinnings, vm.StateTaxWithheld}.Any(Function(x) Not String.IsNullOrWhiteSpace(x)) Then
                result.Add("StateName", "Box 13: please enter the state of the state winnings and tax.")
            End If
            Return result
        End Function
    End Class
End Namespace
