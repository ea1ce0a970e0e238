Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.BaseIrsFormVm

Partial Public Class IrsForm1096Uc
    Inherits UserControl

    ''' <summary>
    ''' Shows the 1096 totals of the payer's forms of formType (a form type box's name, e.g.
    ''' IrsFormData1099Int) for the filing method (0 e-file, 1 paper, 2 all). A payer other than
    ''' the one shown is loaded first and starts with no form type ticked. Returns "1" when the
    ''' payer has no such form, "0" when the totals are shown, and "" when no form type is chosen.
    ''' </summary>
    Public Function SetTaxForm(ByVal formType As String, ByVal filerId As Integer, ByVal fillingMethod As Integer) As String
        If Vm.CurrRecipientVm Is Nothing OrElse Vm.CurrRecipientVm.ParentFilerVm Is Nothing OrElse Vm.CurrRecipientVm.ParentFilerVm.Id <> filerId Then
            GetFormType = String.Empty
            SetViewModel(filerId)
            formType = String.Empty
        End If
        ResetTaxData()
        Dim result As String = String.Empty
        If Not String.IsNullOrEmpty(formType) Then
            Vm.RetrieveTotals(formType, filerId, fillingMethod)
            If DtTax.Rows.Count = 0 OrElse CInt(DtTax.Rows(0)("totalForms")) = 0 Then
                result = "1"
            Else
                FillTaxData()
                FormatTaxData()
                result = "0"
            End If
        End If
        BChange = False
        Return result
    End Function

    ''' <summary>The contact boxes are edited for paper filing only; this only warns.</summary>
    Private Sub ReadOnly_Click(sender As Object, e As EventArgs) Handles txtPersonName.Click, txtPhone.Click, txtFaxNum.Click, txtEmailAddress.Click
        If Not TryCast(ParentForm, DataList).cbGetEfile.Text.Contains("Paper") Then
            MsgBox("The 'Paper' filing method must be selected in order to edit this field.",
                   MsgBoxStyle.Exclamation, "1096")
        End If
    End Sub

    ''' <summary>Only digits, Backspace (Chr(8)) and "." get through.</summary>
    Private Sub txtPhone_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtPhone.KeyPress, txtFaxNum.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> Chr(8) AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>Formats a US phone number as (nnn) nnn-nnnn while it is typed, not after Backspace; marks the form changed.</summary>
    Private Sub txtPhone_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPhone.TextChanged, txtFaxNum.TextChanged
        BChange = True
        If Not (_changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text)) Then
            If sender.text.Length = 1 And sender.text.StartsWith("(") = False Then
                sender.text = "(" & sender.text
                sender.SelectionStart = Len(sender.Text)
            End If
            If sender.text.Length = 4 And Len(sender.text) - Len(Replace(sender.text, ") ", "")) = 0 Then
                sender.text = sender.text & ") "
                sender.SelectionStart = Len(sender.Text)
            End If
            If sender.text.Length = 9 And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 0 Then
                sender.text = sender.text & "-"
                sender.SelectionStart = Len(sender.Text)
            End If
        End If
    End Sub

    Private Sub txtPhone_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtPhone.KeyDown, txtFaxNum.KeyDown
        _changeCode = e.KeyCode
    End Sub
End Class
