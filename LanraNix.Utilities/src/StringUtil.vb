' Shared string helpers for tax and contact data: normalizing and punctuating tax IDs, phone
' numbers, dates, zip codes and amounts, stripping chosen character sets, and incrementing
' alphanumeric codes. Most functions are stateless and independent. GetFormattedTaxId relies on
' GetLeft, which hands strings to GetLeft2. IncString drives the private IncChr through a shared
' carry flag. The Format* functions that only append a separator at fixed lengths act as input
' masks, so they work when called again after each new character.
Imports System
Imports System.Text
Imports System.Text.RegularExpressions

Public Module StringUtil
    ''' <summary>
    ''' Four quote characters in a VB literal give a one-character string holding a double quote.
    ''' </summary>
    Public Const DoubleQuotes As String = """"
    Public Const SingleQuotes As String = "'"
    Public Const Apostrophe As String = "'" '<-Single quote
    Public RetVar As MsgBoxResult
    ''' <summary>
    ''' Dashes are removed and only the first nine characters are kept. For example, "123-45-6789"
    ''' becomes "123456789".
    ''' </summary>
    Public Function GetFormattedTaxId(taxId As String, isTaxIdSsn As Boolean) As String
        Dim formattedTaxId As String = String.Empty
        Dim retVal As String = GetLeft((If(taxId, String.Empty)).Replace("-", ""), 9)
        Dim intVal As Integer
        ' Nine digits fit in Int32, so a fully numeric value parses here. A Nothing taxId arrives
        ' as "" and fails the parse.
        If Int32.TryParse(retVal.ToString(), intVal) Then
            If retVal.Length < 9 Then
                formattedTaxId = retVal
            Else
                If isTaxIdSsn Then
                    ' The second insert index counts the first dash. For "123456789", the first
                    ' insert gives "123-456789" and the second gives "123-45-6789".
                    formattedTaxId = retVal.Insert(3, "-").Insert(6, "-")
                Else
                    ' Employer form puts one dash after two digits: "123456789" becomes
                    ' "12-3456789".
                    formattedTaxId = retVal.Insert(2, "-")
                End If
            End If
        Else
            ' Input that is not numeric is returned exactly as given, dashes included. Numeric
            ' input that failed Int32 parsing, and empty input, both yield "".
            If Not String.IsNullOrEmpty(taxId) AndAlso Not IsNumeric(retVal) Then
                formattedTaxId = taxId
            End If
        End If

        Return formattedTaxId
    End Function

    Public Function FormatStringToFormattedNumberString(numberToFormat As String, stringFormat As String) As String
        Dim stringNumberToFormat As String

        Dim decimalToFormat As Decimal
        ' TryParse uses the current culture. Text that does not parse is passed through unchanged.
        If Decimal.TryParse(numberToFormat, decimalToFormat) Then
            stringNumberToFormat = decimalToFormat.ToString(stringFormat)
        Else
            stringNumberToFormat = numberToFormat
        End If
        Return stringNumberToFormat
    End Function

    ''' <summary>
    ''' Returns the last length characters, or "" when length is zero or negative. A length greater
    ''' than value.Length gives Substring a negative start and throws.
    ''' </summary>
    Public Function GetRight(value As String, length As Integer) As String
        Dim valueMinusFirstChars As String = ""

        If length > 0 Then
            valueMinusFirstChars = value.Substring(value.Length - length)

        End If

        Return valueMinusFirstChars
    End Function

    ''' <summary>
    ''' Oversized lengths are clamped to the whole string. A negative length still makes Substring
    ''' throw.
    ''' </summary>
    Public Function GetLeft2(value As String, length As Integer) As String
        If length > value.Length Then
            length = value.Length
        End If

        Dim valueMinusFirstChars As String = value.Substring(0, length)

        Return valueMinusFirstChars
    End Function

    ''' <summary>
    ''' A Double is converted with ToString. Any other non-string type, such as Integer, and Nothing
    ''' both give "".
    ''' </summary>
    Public Function GetLeft(value As Object, length As Integer) As String
        Dim valueMinusFirstChars As String

        Dim string01 As String

        If TypeOf value Is Double Then
            string01 = value.ToString()
        Else
            string01 = TryCast(value, String)
        End If

        If IsNothing(string01) Then
            valueMinusFirstChars = String.Empty
        Else
            valueMinusFirstChars = GetLeft2(CType(string01, String), length)
        End If

        Return valueMinusFirstChars
    End Function

    ''' <summary>
    ''' Only dashes and parentheses are removed. Spaces and any other characters stay and count
    ''' toward the length checks below.
    ''' </summary>
    Public Function ConvertPhoneFormat(strIn As String) As String

        Dim strOut As String = String.Empty
        Dim controlChars As Char() = "-()".ToCharArray()

        Dim sb As StringBuilder = New StringBuilder()

        For Each ch In strIn
            If Array.IndexOf(controlChars, ch) = -1 Then
                sb.Append(ch)
            End If
        Next

        strIn = sb.ToString()

        ' "(555)123-4567" strips to ten characters and becomes "555-123-4567". Fewer than ten
        ' characters returns "".
        If strIn.Length = 10 Then
            strOut = strIn.Substring(0, 3) + "-" + strIn.Substring(3, 3) + "-" + strIn.Substring(6, 4)
        ElseIf strIn.Length > 10 Then
            ' Characters beyond the tenth become an extension: "55512345671234" becomes
            ' "555-123-4567 x 1234".
            strOut = strIn.Substring(0, 3) + "-" + strIn.Substring(3, 3) + "-" + strIn.Substring(6, 4) + " x " + strIn.Substring(10)
        End If

        Return strOut
    End Function

    ''' <summary>
    ''' Appends a dash at lengths 3 and 7, so successive calls turn "555" into "555-" and "555-123"
    ''' into "555-123-". Any other length is returned unchanged.
    ''' </summary>
    Public Function FormatPhone(strIn As String) As String
        '## Formats the phone number to 999-999-9999

        If strIn.Length = 3 Then
            strIn = strIn.ToString + "-"
        ElseIf strIn.Length = 7 Then
            strIn = strIn.ToString + "-"
        End If

        Return strIn
    End Function

    ''' <summary>
    ''' Only a five-character value gets the trailing dash.
    ''' </summary>
    Public Function FormatZipCode(strIn As String) As String
        '## Format zip from 99999 to 99999-

        If strIn.Length = 5 Then
            strIn = strIn.ToString + "-"
        End If
        Return strIn
    End Function

    ''' <summary>
    ''' Slashes are added after "12" and after "12/31", matching a month/day/year entry mask.
    ''' </summary>
    Public Function FormatDate(strIn As String) As String
        '## Formats the date to 99/99/9999

        If strIn.Length = 2 Then
            strIn = strIn.ToString + "/"
        ElseIf strIn.Length = 5 Then
            strIn = strIn.ToString + "/"
        End If
        Return strIn
    End Function

    ''' <summary>
    ''' Dashes are added at lengths 3 and 6, so "123" becomes "123-" and "123-45" becomes "123-45-".
    ''' </summary>
    Public Function FormatSsn(strIn As String) As String
        '## Formats Social

        If strIn.Length = 3 Then
            strIn = strIn.ToString + "-"
        ElseIf strIn.Length = 6 Then
            strIn = strIn.ToString + "-"
        End If
        Return strIn
    End Function

    Public Function CorrectFormatSsn(strIn As String) As String

        'this function made because csa may save social with /
        'the irs validation uses the dash format only
        Dim strOut As String = strIn
        Dim string2 As String = "-"
        Dim string1 As String = ""
        CorrectFormatSsn = strIn
        If Len(strIn) = 0 Then Exit Function
        ' Only one separator kind is replaced. A slash takes priority, so dots in a string that
        ' also has slashes stay as they are.
        If InStr(strIn, "/") > 0 Then
            string1 = "/"
        ElseIf InStr(strIn, ".") > 0 Then
            string1 = "."
        End If
        If string1 = "/" Then
            strOut = Replace(strIn, string1, string2)
        ElseIf string1 = "." Then
            strOut = Replace(strIn, string1, string2)
        End If
        Return strOut
    End Function


    ''' <summary>
    ''' Adds the dash after the two-digit prefix, as in "12" becoming "12-".
    ''' </summary>
    Public Function FormatFedId(strIn As String) As String
        '## Format fed id 12 to 12-

        If strIn.Length = 2 Then
            strIn = strIn.ToString + "-"
        End If

        Return strIn
    End Function

    Public Function FormatIrsAmount(strIn As String) As String
        'Format Amount to the IRS type
        strIn = Format(strIn, "#########0.00")
        Return strIn
    End Function

    Public Function AlphaNumericOnly(strIn As String) As String
        Dim strReg As String
        strReg = "[^0-9a-zA-Z]"
        ' Everything except ASCII letters and digits is removed, including spaces, dashes and
        ' accented letters.
        Dim strAns As String = Regex.Replace(strIn, strReg, "")

        Return strAns
    End Function

    ''' <summary>
    ''' strIn is ByRef but is never reassigned. Blank or whitespace-only input returns "".
    ''' </summary>
    Public Function FormatProductKey(ByRef strIn As String) As String
        '## Format product key to example: 1234 5678 90

        Dim strFormatted As String = String.Empty
        If Not String.IsNullOrWhiteSpace(strIn) Then
            If strIn.Length >= 9 Then
                ' Nine or more characters split as 4, 4 and the rest: "1234567890" becomes "1234
                ' 5678 90". Five to eight characters split as 4 and the rest, so "123456" becomes
                ' "1234 56". Shorter keys are returned as they are.
                strFormatted = strIn.Substring(0, 4) & " " & strIn.Substring(4, 4) & " " & strIn.Substring(8, strIn.Length - 8)
            ElseIf strIn.Length >= 5 Then
                strFormatted = strIn.Substring(0, 4) & " " & strIn.Substring(4, strIn.Length - 4)
            Else
                strFormatted = strIn.Substring(0, strIn.Length)
            End If
        End If

        Return strFormatted
    End Function

    Public Function ShowFedId(strIn As String) As String
        Dim strSSN As String
        ' Takes the first two and the last seven characters, so "123456789" and "12-3456789" both
        ' give "12-3456789". Inputs shorter than seven characters make Substring throw.
        strSSN = strIn.Substring(0, 2) + "-" + strIn.Substring(strIn.Length - 7, 7)
        Return strSSN
    End Function

    Public Function ShowSsn(strIn As String) As String
        Dim strSSN As String
        ' Expects nine undashed digits, as in "123456789" becoming "123-45-6789".
        strSSN = strIn.Substring(0, 3) + "-" + strIn.Substring(3, 2) + "-" + strIn.Substring(strIn.Length - 4, 4)
        Return strSSN
    End Function

    ''' <summary>
    ''' Each Trim* filter copies every character that is not in its set. Only the sets differ: this
    ''' one keeps letters, digits, spaces, commas, periods, dashes, apostrophes, ampersands and '#'.
    ''' </summary>
    Public Function TrimCharIrs(text As String) As String
        Dim controlChars As Char() = "\/:*?""<>|@!$%^=+~`[]{};()_".ToCharArray()
        Dim sb As StringBuilder = New StringBuilder()

        For Each ch In text
            If Array.IndexOf(controlChars, ch) = -1 Then
                sb.Append(ch)
            End If
        Next

        text = sb.ToString()
        Return text
    End Function

    Public Function TrimCharSsa(text As String) As String
        ' Same set as TrimCharIrs, plus '&'.
        Dim controlChars As Char() = "\/:*?""<>|@!$%^=+~`[]{};&()_".ToCharArray()
        Dim sb As StringBuilder = New StringBuilder()

        For Each ch In text
            If Array.IndexOf(controlChars, ch) = -1 Then
                sb.Append(ch)
            End If
        Next

        text = sb.ToString()
        Return text
    End Function
    Public Function TrimChar(text As String) As String
        ' This set removes '#' but keeps slashes, backslashes, quotes, ampersands, dashes, periods
        ' and commas.
        Dim controlChars As Char() = "$<>?|*:~`!@%^({[)}]+=;#_".ToCharArray()
        Dim sb As StringBuilder = New StringBuilder()

        For Each ch In text
            If Array.IndexOf(controlChars, ch) = -1 Then
                sb.Append(ch)
            End If
        Next

        text = sb.ToString()
        Return text
    End Function

    Public Function TrimEFile(text As String) As String
        ' This set also removes spaces, apostrophes, commas and dashes, but keeps '#', '&', '_',
        ' slashes and periods.
        Dim controlChars As Char() = "$< >?|'*:,~`!@%^({[)}]-+=;".ToCharArray()
        Dim sb As StringBuilder = New StringBuilder()

        For Each ch In text
            If Array.IndexOf(controlChars, ch) = -1 Then
                sb.Append(ch)
            End If
        Next

        text = sb.ToString()
        Return text
    End Function


    'TrimComma from the word
    Public Function TrimComma(text As String) As String
        Dim strPattern As String = ","

        TrimComma = Replace(text, strPattern, "")
        Return TrimComma

    End Function


    Public Function TrimSymbol(text As String) As String
        'Return rid of the symbols
        Dim controlChars As Char() = "$<>?|'*:,~`!@%^({[)}]-+=;#&_\/.".ToCharArray()
        Dim sb As StringBuilder = New StringBuilder()

        For Each ch In text
            If Array.IndexOf(controlChars, ch) = -1 Then
                sb.Append(ch)
            End If
        Next

        text = sb.ToString()
        Return text
    End Function

    Public Function TrimSymbolKeepAmpersand(text As String) As String
        'Return rid of the symbols
        Dim controlChars As Char() = "$<>?|*:,~`!@%^({[)}]-+=;#_\/.".ToCharArray()
        Dim sb As StringBuilder = New StringBuilder()

        For Each ch In text
            If Array.IndexOf(controlChars, ch) = -1 Then
                sb.Append(ch)
            End If
        Next

        text = sb.ToString()
        Return text
    End Function

    Public Function TrimSymbolKeepHyphen(text As String) As String
        'Return rid of the symbols
        Dim controlChars As Char() = "$<>?|'*:,~`!@%^({[)}]+=;#&_\/.".ToCharArray()
        Dim sb As StringBuilder = New StringBuilder()

        For Each ch In text
            If Array.IndexOf(controlChars, ch) = -1 Then
                sb.Append(ch)
            End If
        Next

        text = sb.ToString()
        Return text
    End Function
    Public Function DoubleQuote(text As String) As String
        DoubleQuote = text
        ' Empty or Nothing input is returned as is instead of being passed to Replace.
        If Len(text) = 0 Then Exit Function
        DoubleQuote = Replace(text, "'", Chr(34))
    End Function

    Public Function SingleQuote(text As String) As String
        SingleQuote = text
        If Len(text) = 0 Then Exit Function
        SingleQuote = Replace(text, Chr(34), "'")
    End Function

    Public Function ResetSsn(text As String) As String
        ResetSsn = text
        If Len(text) = 0 Then Exit Function
        ResetSsn = Replace(text, "-", "")
    End Function

    ''' <summary>
    ''' Increments like an odometer from the right: "A9" becomes "B0", and "zz" becomes "1aa".
    ''' Because inString is ByRef and is shortened as characters are consumed, the caller's variable
    ''' ends up holding only the part that was never reached.
    ''' </summary>
    Public Function IncString(ByRef inString As String) As String
        Dim outString As String = ""
        Dim bCarry As Boolean = True
        Dim ch As String

        ' The loop stops as soon as a character increments without carrying. An empty input skips
        ' the loop and returns "1".
        While (bCarry And Len(inString) > 0)
            ch = Right(inString, 1)
            inString = Left(inString, Len(inString) - 1)
            outString = IncChr(ch, bCarry) + outString
        End While

        If bCarry Then
            ' A carry out of the leftmost character adds a new leading "1", even for letter-only
            ' input.
            outString = "1" + outString
        Else
            outString = inString + outString
        End If
        Return outString
    End Function


    ''' <summary>
    ''' Digits and each letter case wrap within their own range (9 to 0, z to a, Z to A) and set
    ''' bRollOver. Any other character returns "" and clears the carry.
    ''' </summary>
    Private Function IncChr(ByRef inChr As String, ByRef bRollOver As Boolean) As String
        'A procedure for incrementing (adding 1 to) character values

        bRollOver = False
        If inChr >= "0" And inChr <= "9" Then
            If inChr < "9" Then
                Return Chr(Asc(inChr) + 1)
            Else
                bRollOver = True
                Return "0"
            End If
        ElseIf inChr >= "a" And inChr <= "z" Then
            If inChr < "z" Then
                Return Chr(Asc(inChr) + 1)
            Else
                bRollOver = True
                Return "a"
            End If
        ElseIf inChr >= "A" And inChr <= "Z" Then
            If inChr < "Z" Then
                Return Chr(Asc(inChr) + 1)
            Else
                bRollOver = True
                Return "A"
            End If
        Else
            Return ""
        End If

    End Function


    Public Function Parse(param1 As String, param2 As String) As String
        Return String.Empty
    End Function

    ''' <summary>
    ''' Returns no value, rather than 0, when s does not parse, so callers can tell a failed parse
    ''' from a real zero.
    ''' </summary>
    Public Function ParseDecimal(s As String) As Decimal?
        Dim retVal As Decimal
        If Decimal.TryParse(s, retVal) Then
            Return retVal
        End If
        Return New Nullable(Of Decimal)
    End Function

    ''' <summary>
    ''' "", "0" and "0.00" map to the literal text "Null". Nothing also matches "" in VB string
    ''' comparison. Other values lose their commas, so "1,234.50" becomes "1234.50". "0.0" is not
    ''' mapped.
    ''' </summary>
    Public Function ValueOrNull(strIn As String) As String
        '//motivation: if the field is null then do not update the fields.
        If strIn = "" Then
            ValueOrNull = "Null"
        ElseIf strIn = "0" Then
            ValueOrNull = "Null"
        ElseIf strIn = "0.00" Then
            ValueOrNull = "Null"
        Else
            'added replace comma
            ValueOrNull = Replace(strIn, ",", "")
        End If

    End Function

    Public Function RemoveDupSpaces(text As String) As String
        '## Replace 2 or more consecutive spaces with 1 space
        Dim clean As String = Regex.Replace(text, "\s{2,}", " ")
        Return clean
    End Function


End Module
