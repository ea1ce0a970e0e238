Imports System.Globalization

''' <summary>
''' What the plain recipient forms share (1098, 1098-E, 1099-A, -C, -CAP, -OID, -Q, -S, -SA, 3921,
''' 3922, 5498-ESA, 5498-SA). Each names its boxes (FormBoxes: the box's label, its column and its
''' kind); the values of the boxes are kept by column (Item: the box's text, or a Boolean for a
''' check box). TaxColumns saves each box to its column as its kind asks (blank gives NULL);
''' ReadTaxData reads a saved form (DtTax) back into the values as the boxes show them.
''' </summary>
Public MustInherit Class RecipientFormVm
    Inherits BaseIrsFormVm

    ''' <summary>What a box holds, and so its column's type.</summary>
    Public Enum BoxKind
        ''' <summary>DECIMAL; shown as 1,234.50.</summary>
        Amount
        ''' <summary>Text (NCHAR).</summary>
        Text
        ''' <summary>DATE; typed and shown MM/DD/YYYY.</summary>
        [Date]
        ''' <summary>INT: a count, e.g. a number of shares.</summary>
        Whole
        ''' <summary>BIT: a check box.</summary>
        Check
    End Enum

    ''' <summary>One box of the form: its label as the form prints it, the column it is saved to, its kind.</summary>
    Public Class FormBox
        Public ReadOnly Property Label As String
        Public ReadOnly Property Column As String
        Public ReadOnly Property Kind As BoxKind

        Public Sub New(ByVal label As String, ByVal column As String, ByVal kind As BoxKind)
            Me.Label = label
            Me.Column = column
            Me.Kind = kind
        End Sub
    End Class

    Private ReadOnly _values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    ''' <summary>The form's type; its Description is the form's name in messages.</summary>
    Public MustOverride ReadOnly Property FormType As IrsFormType

    ''' <summary>The form's own boxes, in the form's order.</summary>
    Public MustOverride ReadOnly Property FormBoxes As IList(Of FormBox)

    Public ReadOnly Property FormName As String
        Get
            Return EnumUtil.GetEnumDescription(FormType)
        End Get
    End Property

    ''' <summary>A box's value by its column: text, or a Boolean for a check box; Nothing when not set.</summary>
    Default Public Property Item(ByVal column As String) As Object
        Get
            Dim value As Object = Nothing
            _values.TryGetValue(column, value)
            Return value
        End Get
        Set(value As Object)
            _values(column) = value
        End Set
    End Property

    ''' <summary>Empties every box, the account number and the void and corrected flags.</summary>
    Public Sub ClearBoxes()
        _values.Clear()
        AccountNumber = String.Empty
        IsVoid = False
        IsCorrected = False
    End Sub

    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Dim columns As New Dictionary(Of String, Object) From {
            {"AccountNumber", AccountNumber}, {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected}}
        For Each box In FormBoxes
            columns.Add(box.Column, ColumnValue(box.Kind, Me(box.Column)))
        Next
        Return columns
    End Function

    Private Shared Function ColumnValue(ByVal kind As BoxKind, ByVal value As Object) As Object
        Dim text = BoxText(value)
        Select Case kind
            Case BoxKind.Amount
                Return Amount(text)
            Case BoxKind.Date
                Dim day As Date
                Return If(TryBoxDate(text, day), CObj(day), Nothing)
            Case BoxKind.Whole
                Dim count As Integer
                Return If(Integer.TryParse(text, count), CObj(count), Nothing)
            Case BoxKind.Check
                Return value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
        End Select
        Return If(text = "", Nothing, text)
    End Function

    ''' <summary>
    ''' Reads the form read into DtTax (RetrieveTaxData) into the values, the account number, the
    ''' flags, RecipientId and TransId. Amounts come back as 1,234.50, dates as MM/DD/YYYY.
    ''' </summary>
    Public Sub ReadTaxData()
        If DtTax.Rows.Count = 0 Then Return
        Dim row = DtTax.Rows(0)
        RecipientId = CInt(row("RecipientId"))
        TransId = row("ClientId").ToString().Trim()
        AccountNumber = row("AccountNumber").ToString().Trim()
        IsVoid = Flag(row("IsVoid"))
        IsCorrected = Flag(row("IsCorrected"))
        For Each box In FormBoxes
            Dim value = row(box.Column)
            Select Case box.Kind
                Case BoxKind.Amount
                    Me(box.Column) = Validation.ValidationList.FormatNumber(value, True)
                Case BoxKind.Date
                    Me(box.Column) = If(IsDBNull(value), "", CDate(value).ToString("MM/dd/yyyy", CultureInfo.InvariantCulture))
                Case BoxKind.Check
                    Me(box.Column) = Flag(value)
                Case Else
                    Me(box.Column) = value.ToString().Trim()
            End Select
        Next
    End Sub

    Private Shared Function Flag(ByVal value As Object) As Boolean
        Return Not IsDBNull(value) AndAlso CBool(value)
    End Function

    ''' <summary>A value as text, trimmed ("" for Nothing).</summary>
    Public Shared Function BoxText(ByVal value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then Return String.Empty
        Return value.ToString().Trim()
    End Function

    ''' <summary>A date box's text, typed MM/DD/YYYY (or M/D/YYYY).</summary>
    Public Shared Function TryBoxDate(ByVal text As String, ByRef value As Date) As Boolean
        Return Date.TryParseExact(If(text, "").Trim(), {"MM/dd/yyyy", "M/d/yyyy"}, CultureInfo.InvariantCulture, DateTimeStyles.None, value)
    End Function

    ''' <summary>A box of the list (the form classes' box lists are written with it).</summary>
    Protected Shared Function NewBox(ByVal label As String, ByVal column As String, Optional ByVal kind As BoxKind = BoxKind.Amount) As FormBox
        Return New FormBox(label, column, kind)
    End Function
End Class
