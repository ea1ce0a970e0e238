''' <summary>
''' The ACA full-time-equivalent count behind the FTE Calculator window: a month's part-time hours
''' divided by 120, rounded down, added to that month's full-time employees; the year is the
''' monthly average, rounded down.
''' </summary>
Public Class FteCalculatorVm
    Public Const HoursPerFte As Integer = 120

    ''' <summary>One row a month: Month, FullTime, PartTimeHours, Fte, Total.</summary>
    Public ReadOnly Property Months As New DataTable("Months")

    Public Sub New()
        Months.Columns.Add("Month", GetType(String))
        Months.Columns.Add("FullTime", GetType(Integer))
        Months.Columns.Add("PartTimeHours", GetType(Decimal))
        Months.Columns.Add("Fte", GetType(Integer))
        Months.Columns.Add("Total", GetType(Integer))
        For m = 1 To 12
            Months.Rows.Add(MonthName(m), 0, 0D, 0, 0)
        Next
    End Sub

    ''' <summary>Records month (1-12) and returns its FTEs. A negative count or hours is refused.</summary>
    Public Function SetMonth(ByVal month As Integer, ByVal fullTime As Integer, ByVal partTimeHours As Decimal) As Integer
        If fullTime < 0 OrElse partTimeHours < 0 Then Throw New ArgumentOutOfRangeException(NameOf(partTimeHours), "Employees and hours can't be negative.")
        Dim fte = CInt(Math.Floor(partTimeHours / HoursPerFte))
        Dim row = Months.Rows(month - 1)
        row("FullTime") = fullTime
        row("PartTimeHours") = partTimeHours
        row("Fte") = fte
        row("Total") = fullTime + fte
        Return fte
    End Function

    Public ReadOnly Property YearFte As Integer
        Get
            Return CInt(Math.Floor(CInt(Months.Compute("Sum(Fte)", "")) / 12))
        End Get
    End Property

    Public ReadOnly Property YearTotal As Integer
        Get
            Return CInt(Math.Floor(CInt(Months.Compute("Sum(Total)", "")) / 12))
        End Get
    End Property
End Class
