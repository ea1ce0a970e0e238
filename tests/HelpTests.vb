''' <summary>[Help]: the Help and utility windows of the main menu.</summary>
Public Class HelpTests

    Private Shared Function Find(Of T As Control)(ByVal f As Form, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True).Single(), T)
    End Function

    <Fact>
    Public Sub TutorialOpensOnTheAskedPageAndDoNotShowAgainHolds()
        Using db As New TestDatabase()
            BaseVm.SoftwareTitle = "TFP for 2019"
            Assert.True(New TutorialOnScreenVm().CheckTutorial())
            Using t As New TutorialOnScreen()
                t.Show()
                ' As the form-entry window's print button asks: the print page, where Next is hidden.
                t.tabTutorial.SelectedIndex = 4
                t.TabACAguide.SelectedIndex = 4
                Assert.True(t.tabTutorial.Visible)
                Assert.False(t.TabACAguide.Visible)
                Assert.Same(t.tabTutorial_TabPage4, t.tabTutorial.SelectedTab)
                Assert.False(t.cmdNext.Visible)
                Assert.Contains("Print Forms", t.msgPrint_1.Text)
                t.tabTutorial.SelectedIndex = 0
                t.cmdNext.PerformClick()
                Assert.Same(t.tabTutorial_TabPage1, t.tabTutorial.SelectedTab)
                t.chkDoNotShow.CheckState = CheckState.Checked
            End Using
            Assert.False(New TutorialOnScreenVm().CheckTutorial())

            BaseVm.SoftwareTitle = "2019 ACA Software by LanraNix"
            Using t As New TutorialOnScreen()
                t.Show()
                Assert.True(t.TabACAguide.Visible)
                Assert.True(t.chkDoNotShow.Checked)
                Assert.Contains("Add New Company", t.msgACA1_2.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub FteCalculatorCountsPartTimeHoursAndRefusesNegativeEntries()
        Using db As New TestDatabase(), f As New FteCalculator()
            f.Show()
            Find(Of TextBox)(f, "txtFullTime").Text = "10"
            Find(Of TextBox)(f, "txtPartTimeHours").Text = "360"
            Find(Of Button)(f, "cmdCalculate").PerformClick()
            Dim grid = Find(Of DataGridView)(f, "grdMonths")
            Assert.Equal(3, grid.Rows(0).Cells("Fte").Value)
            Assert.Equal(13, grid.Rows(0).Cells("Total").Value)
            Assert.Contains("3 FTEs", Find(Of Label)(f, "lblMonthFte").Text)
            Assert.Contains("Year (monthly average): 0 FTEs, 1 full-time", Find(Of Label)(f, "lblYearFte").Text)

            Using d As New Dialogs(DialogResult.OK)
                Find(Of TextBox)(f, "txtPartTimeHours").Text = "-120"
                Find(Of Button)(f, "cmdCalculate").PerformClick()
                Assert.Single(d.Texts)
                Assert.Contains("0 or more", d.Texts(0))
            End Using
            Assert.Equal(3, grid.Rows(0).Cells("Fte").Value)
        End Using
    End Sub

    <Fact>
    Public Sub DeadlinesListTheFormsOfTheEdition()
        Using db As New TestDatabase(), f As New FilingDeadlines()
            BaseVm.SoftwareTitle = "TFP for 2019"
            f.Show()
            Dim forms = Find(Of DataGridView)(f, "grdDeadlines").Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("Form").Value)).ToList()
            Assert.Equal(12, forms.Count)
            Assert.Contains("1099-MISC", forms)
            Assert.DoesNotContain("1095-C", forms)
        End Using
    End Sub
End Class
