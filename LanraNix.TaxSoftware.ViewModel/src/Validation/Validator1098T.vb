Namespace Validation
    ''' <summary>The 1098-T's rules: amounts in the amount boxes, at least one of them.</summary>
    Public Class Validator1098T

        Public Function Valid(ByVal vm As IrsForm1098Tvm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' The five amount boxes go to CheckAmounts as pairs of property name and text,
            ' together with result, the dictionary that is returned.
            CheckAmounts(result, New Dictionary(Of String, String) From {
                {"AmtQualifiledReceived", vm.AmtQualifiledReceived}, {"AmtAdjustmentsYear", vm.AmtAdjustmentsYear},
                {"AmtScholarships", vm.AmtScholarships}, {"AmtInsrefund", vm.AmtInsrefund},
                {"AmtAdjustCsholarships", vm.AmtAdjustCsholarships}})
            ' An empty dictionary back means no rule refused the form.
            Return result
        End Function
    End Class
End Namespace
