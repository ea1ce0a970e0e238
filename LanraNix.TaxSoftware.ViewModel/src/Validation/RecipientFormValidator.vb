Namespace Validation
    ''' <summary>
    ''' The rules of the plain recipient forms (RecipientFormVm). Every filled box must hold what its
    ''' kind asks (an amount, a date MM/DD/YYYY no later than the tax year, a whole number), and a
    ''' form needs at least one amount; each form's validator adds its own rules (CheckForm). Valid
    ''' gives one message a refused box, keyed by its column; no message means the form can be saved.
    ''' </summary>
    Public MustInherit Class RecipientFormValidator

        Public Function Valid(ByVal vm As RecipientFormVm) As Dictionary(Of String, String)
            Dim result As New Dictionary(Of String, String)
            Dim amount As Decimal, day As Date, count As Integer
            For Each box In vm.FormBoxes
                Dim text = RecipientFormVm.BoxText(vm(box.Column))
                If text = "" Then Continue For
                Select Case box.Kind
                    Case RecipientFormVm.BoxKind.Amount
                        If Not ValidationList.TryAmount(text, amount) OrElse amount < 0 Then
                            result.Add(box.Column, "Box " & box.Label & ": please enter a valid amount.")
                        End If
                    Case RecipientFormVm.BoxKind.Date
                        If Not RecipientFormVm.TryBoxDate(text, day) OrElse day.Year < 1900 OrElse day.Year > BaseVm.SoftwareTaxYear Then
                            result.Add(box.Column, "Box " & box.Label & ": please enter a date (MM/DD/YYYY) from 1900 to 12/31/" & BaseVm.SoftwareTaxYear & ".")
                        End If
                    Case RecipientFormVm.BoxKind.Whole
                        If Not Integer.TryParse(text, count) OrElse count < 0 Then
                            result.Add(box.Column, "Box " & box.Label & ": please enter a whole number.")
                        End If
                End Select
            Next
            If vm.FormBoxes.Where(Function(b) b.Kind = RecipientFormVm.BoxKind.Amount).All(Function(b) RecipientFormVm.BoxText(vm(b.Column)) = "") Then
                result.Add("Amounts", "Please enter at least one amount.")
            End If
            CheckForm(vm, result)
            Return result
        End Function

        ''' <summary>The form's own rules.</summary>
        Protected Overridable Sub CheckForm(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String))
        End Sub

        ''' <summary>Refuses a blank box.</summary>
        Protected Shared Sub Require(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String), ByVal column As String, ByVal message As String)
            If RecipientFormVm.BoxText(vm(column)) = "" AndAlso Not result.ContainsKey(column) Then result.Add(column, message)
        End Sub

        ''' <summary>Refuses more than one checked box of a "check one" group; the message goes under the group's first box.</summary>
        Protected Shared Sub CheckOne(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String), ByVal message As String, ParamArray columns() As String)
            If columns.Count(Function(c) vm(c) IsNot Nothing AndAlso CBool(vm(c))) > 1 Then result.Add(columns(0), message)
        End Sub

        ''' <summary>Refuses a date earlier than another (both filled and valid).</summary>
        Protected Shared Sub CheckNotBefore(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String), ByVal earlier As String, ByVal later As String, ByVal message As String)
            Dim first, second As Date
            If RecipientFormVm.TryBoxDate(RecipientFormVm.BoxText(vm(earlier)), first) AndAlso
                RecipientFormVm.TryBoxDate(RecipientFormVm.BoxText(vm(later)), second) AndAlso second < first AndAlso
                Not result.ContainsKey(later) Then
                result.Add(later, message)
            End If
        End Sub

        ''' <summary>Refuses a code box holding none of the codes (blank is left to Require).</summary>
        Protected Shared Sub CheckCode(ByVal vm As RecipientFormVm, ByVal result As Dictionary(Of String, String), ByVal column As String, ByVal codes As String, ByVal message As String)
            Dim code = RecipientFormVm.BoxText(vm(column)).ToUpperInvariant()
            If code <> "" AndAlso (code.Length <> 1 OrElse Not codes.Contains(code)) Then result.Add(column, message)
        End Sub
    End Class
End Namespace
