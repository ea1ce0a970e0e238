Imports System.Globalization

Namespace Validation
    ''' <summary>The amount boxes' rules: how an amount is shown, and how it goes to the view model.</summary>
    Public NotInheritable Class ValidationList
        Private Sub New()
        End Sub

        ''' <summary>
        ''' An amount as the boxes show it, e.g. "1234.5" gives "1,234.50". Blank or non-numeric text
        ''' gives "". Zero gives "0.00" when keepZero is True (a corrected form reports a zero), else "".
        ''' </summary>
        Public Shared Function FormatNumber(ByVal value As Object, Optional ByVal keepZero As Boolean = False) As String
            Dim amount As Decimal
            If Not TryAmount(If(value Is Nothing, "", value.ToString()), amount) Then Return ""
            If amount = 0 AndAlso Not keepZero Then Return ""
            Return amount.ToString("#,##0.00", CultureInfo.CurrentCulture)
        End Function

        ''' <summary>A box's text for the view model: without thousands separators and spaces; blank gives "".</summary>
        Public Shared Function CheckAmtField(ByVal text As String) As String
            If text Is Nothing Then Return ""
            Return text.Replace(",", String.Empty).Trim()
        End Function

        ''' <summary>True when the box holds an amount: zero ("0", "0.00") or a positive number.</summary>
        Public Shared Function CheckAmtZero(ByVal text As String) As Boolean
            Dim amount As Decimal
            If Not TryAmount(CheckAmtField(text), amount) Then Return False
            Return amount >= 0
        End Function

        Friend Shared Function TryAmount(ByVal text As String, ByRef amount As Decimal) As Boolean
            Return Decimal.TryParse(text.Replace(",", String.Empty).Trim(), NumberStyles.Number, CultureInfo.CurrentCulture, amount)
        End Function
    End Class
End Namespace
