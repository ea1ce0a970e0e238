Imports System.Text.RegularExpressions

Namespace Validation
    ''' <summary>
    ''' The rules a payer or a recipient must meet before it is saved, and the e-mail check the
    ''' e-file and registration screens use. Each returns field → message; empty means valid.
    ''' </summary>
    Public Class RecipientAndFilerValidator
        Private Shared ReadOnly EmailPattern As New Regex("^([0-9a-zA-Z]+[-._+&])*[0-9a-zA-Z]+@([-0-9a-zA-Z]+[.])+[a-zA-Z]{2,6}$")

        Public Function EmailValid(ByVal email As String) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            If Not EmailPattern.IsMatch(Trim(If(email, ""))) Then
                errors.Add("Email", "Please enter a valid e-mail address (name@example.com).")
            End If
            Return errors
        End Function

        ''' <summary>A payer needs a name and a 9-digit tax id; an e-mail, when given, must be valid.</summary>
        Public Function Valid(ByVal filer As FilerVm) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            If String.IsNullOrWhiteSpace(filer.EntityName1) Then errors.Add("EntityName1", "Please enter the payer's name.")
            CheckTaxId(filer.TaxId, filer.IsTaxIdSsn, errors)
            CheckEmail(filer.Email, errors)
            Return errors
        End Function

        ''' <summary>A recipient needs a last name or a company name and a 9-digit tax id; an e-mail, when given, must be valid.</summary>
        Public Function Valid(ByVal recipient As RecipientVm) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            If String.IsNullOrWhiteSpace(recipient.PersonNameLast) AndAlso String.IsNullOrWhiteSpace(recipient.EntityName2) Then
                errors.Add("PersonNameLast", "Please enter the recipient's last name or company name.")
            End If
            CheckTaxId(recipient.TaxId, recipient.IsTaxIdSsn, errors)
            CheckEmail(recipient.Email, errors)
            Return errors
        End Function

        Private Shared Sub CheckTaxId(ByVal taxId As String, ByVal isSsn As Boolean, ByVal errors As Dictionary(Of String, String))
            If Not Regex.IsMatch(If(taxId, "").Replace("-", "").Trim(), "^[0-9]{9}$") Then
                errors.Add("TaxId", If(isSsn, "Please enter a 9-digit SSN (123-45-6789).", "Please enter a 9-digit EIN (12-3456789)."))
            End If
        End Sub

        Private Sub CheckEmail(ByVal email As String, ByVal errors As Dictionary(Of String, String))
            If String.IsNullOrWhiteSpace(email) Then Return
            For Each e In EmailValid(email)
                errors.Add(e.Key, e.Value)
            Next
        End Sub
    End Class
End Namespace
