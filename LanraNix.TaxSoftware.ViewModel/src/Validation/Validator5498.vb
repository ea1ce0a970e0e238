Namespace Validation
    ''' <summary>The 5498's rules; no message means the form can be saved.</summary>
    Public Class Validator5498

        Public Function Valid(ByVal vm As IrsForm5498Vm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            ' The thirteen amount boxes go to CheckAmounts as view-model name and text pairs.
            CheckAmounts(result, New Dictionary(Of String, String) From {
                {"AmtIraContributions", vm.AmtIraContributions}, {"AmtRollover", vm.AmtRollover},
                {"AmtRothIraConversion", vm.AmtRothIraConversion}, {"AmtRecharacterized", vm.AmtRecharacterized},
                {"AmtFairMarket", vm.AmtFairMarket}, {"AmtLifeInsurance", vm.AmtLifeInsurance}, {"AmtSep", vm.AmtSep},
                {"AmtSimple", vm.AmtSimple}, {"AmtRothIra", vm.AmtRothIra}, {"AmtRmd", vm.AmtRmd},
                {"AmtPostponed", vm.AmtPostponed}, {"AmtRepayments", vm.AmtRepayments}, {"AmtAssetFairMarket", vm.AmtAssetFairMarket}})
            ' Counts the checked boxes: none or one passes, and two or more, such as IRA and SEP,
            ' give one message kept under IsIra.
            If {vm.IsIra, vm.IsSep, vm.IsSimple, vm.IsRothIra}.Count(Function(x) x) > 1 Then
                result.Add("IsIra", "Box 7: check only one of IRA, SEP, SIMPLE and Roth IRA.")
            End If
            ' The RMD date falls in the year after the tax year.
            CheckDate(result, "DateRmd", vm.DateRmd, "Box 12a", inTaxYear:=False)
            CheckYear(result, "YearPostponed", vm.YearPostponed, "Box 13b")
            ' After trimming and upper-casing, the code must be exactly one of Q, R or D, so "q"
            ' passes and "QR" does not.
            If Not String.IsNullOrWhiteSpace(vm.CodeRepayments) AndAlso Not (vm.CodeRepayments.Trim().Length = 1 AndAlso "QRD".Contains(vm.CodeRepayments.Trim().ToUpper())) Then
                result.Add("CodeRepayments", "Box 14b: the code is Q, R or D.")
            End If
            ' Box 15b may hold several letters: each character after trimming and upper-casing
            ' must lie from A to H, so "ab" passes and "A I" fails on the space and on the I.
            If Not String.IsNullOrWhiteSpace(vm.CodeAsset) AndAlso vm.CodeAsset.Trim().ToUpper().Any(Function(c) c < "A"c OrElse c > "H"c) Then
                result.Add("CodeAsset", "Box 15b: the codes are letters A to H.")
            End If
            Return result
        End Function
    End Class
End Namespace
