Imports System.Globalization

''' <summary>
''' One covered individual of a 1095-B (lines 23-40) or 1095-C (lines 17-34): name, TIN, date of
''' birth and the months of coverage. Its columns are the line's: L{line}_FirstName, _MI, _LastName,
''' _Suffix, _TIN (stored encrypted, as every tax id), _Dob (a DATE, yyyy-MM-dd) and
''' Is{line}AllMonths, Is{line}Jan ... Is{line}Dec. The boxes show the date as MM/dd/yyyy.
''' </summary>
Public Class CoveredIndividualVm

    ''' <summary>The month names of the forms' columns, "all 12 months" first.</summary>
    Public Shared ReadOnly Property Months As String() = {"AllMonths", "Jan", "Feb", "Mar", "April", "May", "June", "July", "Aug", "Sep", "Oct", "Nov", "Dec"}

    Private Shared ReadOnly DateFormats As String() = {"MM/dd/yyyy", "M/d/yyyy", "yyyy-MM-dd"}

    Public Property FirstName As String = String.Empty
    Public Property MiddleInitial As String = String.Empty
    Public Property LastName As String = String.Empty
    Public Property Suffix As String = String.Empty
    Public Property Tin As String = String.Empty
    Public Property Dob As String = String.Empty
    ''' <summary>The months covered, by the names of Months.</summary>
    Public ReadOnly Property Covered As New Dictionary(Of String, Boolean)

    ''' <summary>True when no box of the line is filled.</summary>
    Public Function IsEmpty() As Boolean
        Return String.IsNullOrWhiteSpace(FirstName & MiddleInitial & LastName & Suffix & Tin & Dob) AndAlso Not Covered.Values.Any(Function(v) v)
    End Function

    ''' <summary>The name as one line: first, middle initial, last, suffix.</summary>
    Public Function FullName() As String
        Return String.Join(" ", {FirstName, MiddleInitial, LastName, Suffix}.Where(Function(s) Not String.IsNullOrWhiteSpace(s)).Select(Function(s) s.Trim()))
    End Function

    ''' <summary>The date shown in a box (MM/dd/yyyy and the like) as its column's value; Nothing when blank or not a date.</summary>
    Public Shared Function DateValue(ByVal text As String) As Object
        Dim value As Date
        If Date.TryParseExact(If(text, "").Trim(), DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, value) Then Return value.ToString("yyyy-MM-dd")
        Return Nothing
    End Function

    ''' <summary>A date column's value as the boxes show it (MM/dd/yyyy); "" when NULL.</summary>
    Public Shared Function DateText(ByVal value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return String.Empty
        If TypeOf value Is Date Then Return CDate(value).ToString("MM/dd/yyyy", CultureInfo.InvariantCulture)
        Dim text = value.ToString()
        Dim parsed = DateValue(text)
        Return If(parsed Is Nothing, text, Date.ParseExact(CStr(parsed), "yyyy-MM-dd", CultureInfo.InvariantCulture).ToString("MM/dd/yyyy", CultureInfo.InvariantCulture))
    End Function

    Private Shared Function Text(ByVal value As String) As Object
        Return If(String.IsNullOrWhiteSpace(value), Nothing, value.Trim())
    End Function

    ''' <summary>Adds the line's columns and values.</summary>
    Public Sub AddColumns(ByVal line As Integer, ByVal columns As Dictionary(Of String, Object))
        columns.Add($"L{line}_FirstName", Text(FirstName))
        columns.Add($"L{line}_MI", Text(MiddleInitial))
        columns.Add($"L{line}_LastName", Text(LastName))
        columns.Add($"L{line}_Suffix", Text(Suffix))
        columns.Add($"L{line}_TIN", If(String.IsNullOrWhiteSpace(Tin), Nothing, DataEncryption.Encrypt(Tin.Trim())))
        columns.Add($"L{line}_Dob", DateValue(Dob))
        For Each m In Months
            columns.Add($"Is{line}{m}", Covered.ContainsKey(m) AndAlso Covered(m))
        Next
    End Sub

    ''' <summary>The line as read from a form row (DtTax).</summary>
    Public Shared Function Read(ByVal row As DataRow, ByVal line As Integer) As CoveredIndividualVm
        Dim c As New CoveredIndividualVm With {
            .FirstName = row($"L{line}_FirstName").ToString().Trim(), .MiddleInitial = row($"L{line}_MI").ToString().Trim(),
            .LastName = row($"L{line}_LastName").ToString().Trim(), .Suffix = row($"L{line}_Suffix").ToString().Trim(),
            .Dob = DateText(row($"L{line}_Dob"))}
        Dim tin = row($"L{line}_TIN").ToString()
        c.Tin = If(tin = "", "", DataEncryption.Decrypt(tin))
        For Each m In Months
            Dim v = row($"Is{line}{m}")
            c.Covered(m) = Not IsDBNull(v) AndAlso CBool(v)
        Next
        Return c
    End Function
End Class
