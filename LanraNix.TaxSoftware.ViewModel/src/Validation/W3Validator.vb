Namespace Validation
    ''' <summary>
    ''' The W-3's rules: the boxes the employer enters (the totals come from its W-2s). Valid gives
    ''' one message a refused box, keyed by its view-model name; no message means it can be saved.
    ''' </summary>
    Public Class W3Validator

        Public Function Valid(ByVal vm As IrsFormW3Vm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' Box b: a kind of payer, or third-party sick pay alone.
            If String.IsNullOrWhiteSpace(vm.KindOfPayer) AndAlso Not vm.IsThirdPartySickPay Then
                result.Add("KindOfPayer", "Box b: please check the kind of payer.")
            End If
            If String.IsNullOrWhiteSpace(vm.KindOfEmployer) Then
                result.Add("KindOfEmployer", "Box b: please check the kind of employer.")
            End If
            Dim value As Decimal
            If Not String.IsNullOrWhiteSpace(vm.IncomeBySickPay) AndAlso Not ValidationList.TryAmount(vm.IncomeBySickPay, value) Then
                result.Add("IncomeBySickPay", "Box 14: please enter a valid amount.")
            End If
            If Not ValidationTaxId.IsValidTaxId(vm.OtherEin, False, True) Then
                result.Add("OtherEin", "Box h: please enter the other EIN as nine digits.")
            End If
            Return result
        End Function
    End Class
End Namespace
