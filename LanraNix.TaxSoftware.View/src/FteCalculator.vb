Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' FTE Calculator (ACA, menu FTECalculator): a month's full-time employees and part-time hours
''' give its full-time-equivalent count; the grid keeps the twelve months and the label the year.
''' </summary>
Public Class FteCalculator
    ''' <summary>
    ''' The form's single view model. The grid is bound to its Months, and SetMonth and the year
    ''' totals work on that same state while the window is open.
    ''' </summary>
    Private ReadOnly _vm As New FteCalculatorVm

    Private Sub FteCalculator_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Item i of the list is month i + 1, which cmdCalculate_Click relies on when it passes
        ' SelectedIndex + 1.
        For m = 1 To 12
            cboMonth.Items.Add(MonthName(m))
        Next
        ' Selecting the first month up front keeps SelectedIndex at 0 or more, so SetMonth is
        ' never given month 0.
        cboMonth.SelectedIndex = 0
        grdMonths.DataSource = _vm.Months
        ' The headers are looked up by the bound property names, so these strings must match the
        ' properties of the items in Months.
        grdMonths.Columns("FullTime").HeaderText = "Full-time"
        grdMonths.Columns("PartTimeHours").HeaderText = "Part-time hours"
        grdMonths.Columns("Fte").HeaderText = "FTEs"
        grdMonths.Columns("Total").HeaderText = "Full-time incl. FTEs"
        ShowYear()
    End Sub

    Private Sub cmdCalculate_Click(sender As Object, e As EventArgs) Handles cmdCalculate.Click
        Dim fullTime As Integer
        Dim hours As Decimal
        ' Only whole numbers of 0 or more pass. Input such as "2.5", "-1" or an empty box stops
        ' here, returns focus to the box and stores nothing.
        If Not Integer.TryParse(txtFullTime.Text.Trim(), fullTime) OrElse fullTime < 0 Then
            MsgBox("Enter the number of full-time employees as a whole number of 0 or more.", MsgBoxStyle.Exclamation, Text)
            txtFullTime.Focus()
            Exit Sub
        End If
        If Not Decimal.TryParse(txtPartTimeHours.Text.Trim(), hours) OrElse hours < 0 Then
            MsgBox("Enter the part-time hours of the month as a number of 0 or more.", MsgBoxStyle.Exclamation, Text)
            txtPartTimeHours.Focus()
            Exit Sub
        End If
        ' March is index 2, so month 3 is set. The returned FTE count also feeds the month label,
        ' where full-time plus FTEs gives, for example, 40 + 5 = 45.
        Dim fte = _vm.SetMonth(cboMonth.SelectedIndex + 1, fullTime, hours)
        lblMonthFte.Text = String.Format("{0}: {1} FTEs, {2} full-time employees including FTEs", cboMonth.Text, fte, fullTime + fte)
        ' The year label is refreshed after every month, so it follows the stored months.
        ShowYear()
    End Sub

    Private Sub ShowYear()
        lblYearFte.Text = String.Format("Year (monthly average): {0} FTEs, {1} full-time employees including FTEs", _vm.YearFte, _vm.YearTotal)
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Close()
    End Sub
End Class
