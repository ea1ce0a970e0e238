Imports System.Globalization

''' <summary>How a form's date and year boxes go to their columns (blank or unreadable text gives NULL).</summary>
Friend Module IrsFormValues

    ''' <summary>A date box's text, typed MM/DD/YYYY: the date, or Nothing.</summary>
    Friend Function DateOrNull(ByVal text As String) As Object
        Dim value As Date
        If TryDate(text, value) Then Return value
        Return Nothing
    End Function

    Friend Function TryDate(ByVal text As String, ByRef value As Date) As Boolean
        text = If(text, "").Trim()
        Return Date.TryParseExact(text, {"MM/dd/yyyy", "M/d/yyyy"}, CultureInfo.InvariantCulture, DateTimeStyles.None, value) OrElse
            Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, value)
    End Function

    ''' <summary>A whole-number box's text (a year, a percentage): the number, or Nothing.</summary>
    Friend Function WholeOrNull(ByVal text As String) As Object
        Dim value As Integer
        If Integer.TryParse(If(text, "").Trim(), value) Then Return value
        Return Nothing
    End Function
End Module
