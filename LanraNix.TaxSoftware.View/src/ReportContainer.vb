' Shows a tax report in a ReportViewer form. On load and on each button click, ViewReport copies
' the view model's shared tables into DataSetReports and binds one of them. It then calls
' GetReport to pick the .rdlc layout and decrypt ID columns before refreshing the viewer. Report,
' Form and Copy steer GetReport and must be set before the form loads. Cr1 carries the layout path
' between calls, and btReport's text doubles as state: the click handler flips it together with
' Cr1, and ViewReport reads it to choose Table1 or Table2.
Imports System.IO
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Public Class ReportContainer
    ''' <summary>
    ''' Replaced by a new empty DataSet at the start of every ViewReport run; FormClosing empties
    ''' whatever tables it holds.
    ''' </summary>
    Private _dataset1 As DataSet
    ''' <summary>
    ''' Full path of the .rdlc layout to load. It persists across ViewReport runs, and when it is
    ''' empty the Master and 1095 branches of GetReport fill in their default page.
    ''' </summary>
    Public Cr1 As String = String.Empty
    Public Cr2 As String
    ''' <summary>
    ''' Set by GetReport to the report folder with a trailing backslash; the click handler appends
    ''' file names to it, which works because Load has already run GetReport once.
    ''' </summary>
    Public ReportPath As String
    Public Form As String
    ''' <summary>
    ''' Report, Form and Copy are read by GetReport to choose the layout, so the caller must assign
    ''' them before the form is shown.
    ''' </summary>
    Public Report As String
    Public Copy As String
    Public Format As String
    Public Continuation As String
    Public PrintLayout As String
    Public Page As String
    Public StateFiling As Boolean
    ''' <summary>
    ''' The report is built as soon as the form loads, so there is no separate step for the caller
    ''' to trigger it.
    ''' </summary>
    Private Sub ReportContainer_Load(sender As Object, e As EventArgs) Handles Me.Load
        ViewReport()
    End Sub

    ''' <summary>
    ''' Rebuilds data and layout from scratch and is rerun after every button click. Any exception,
    ''' such as a missing table or layout file, is shown in an information message box and the
    ''' method returns.
    ''' </summary>
    Private Sub ViewReport()
        Try
            _dataset1 = New DataSet
            Dim dt1 As DataTable
            Dim dt2 As New DataTable

            ' Reset lets the same viewer load a different ReportPath on a later run, as the click
            ' handler requires.
            ReportViewer1.Reset()
            ReportViewer1.ProcessingMode = Microsoft.Reporting.WinForms.ProcessingMode.Local
            ReportViewer1.LocalReport.DataSources.Clear()

            ReportBindingSource.DataSource = vbNull
            ' Dropping the previous run's tables first frees the names Table1 and Table2, which
            ' the DataMember choice and the decryption loops look up by name.
            If (DataSetReports.Tables.Contains("Table1")) Then
                DataSetReports.Tables.Remove("Table1")
            End If

            If (DataSetReports.Tables.Contains("Table2")) Then
                DataSetReports.Tables.Remove("Table2")
            End If

            ' A copy is needed because GetReport decrypts columns in place. Each run starts from a
            ' fresh copy of the still-encrypted view model data, so a value is never decrypted
            ' twice, and the view model's own table never joins this DataSet.
            dt1 = ReportContainerVm.Dt.Copy

            DataSetReports.Tables.Add(dt1)

            ' Dt2 is optional; when it is Nothing only Table1 exists, and dt2 stays the empty
            ' table from its declaration.
            If (ReportContainerVm.Dt2 IsNot Nothing) Then
                dt2 = ReportContainerVm.Dt2.Copy
                DataSetReports.Tables.Add(dt2)
            End If

            ' The binding source keeps referring to DataSetReports, so values GetReport decrypts
            ' later are what RefreshReport shows.
            ReportBindingSource.DataSource = DataSetReports

            ' Example: for a Master report, clicking a button labelled "View Payee List" relabels
            ' it "View Payer List". That rerun binds Table2 if Dt2 has rows; otherwise Table1 is
            ' used.
            If ReportContainerVm.Dt2 IsNot Nothing Then
                If dt2.Rows.Count > 0 Then
                    ' AndAlso binds tighter than OrElse, so this reads (button visible and its
                    ' text is "View Payer List") or a 1095 continuation page. The text "View Payer
                    ' List" means the payee page is showing, "View Main 1095-x" the continuation.
                    If btReport.Visible AndAlso btReport.Text.Contains("View Payer List") OrElse btReport.Text.Contains("View Main 1095-") Then
                        ReportBindingSource.DataMember = "Table2"
                    Else
                        ReportBindingSource.DataMember = "Table1"
                    End If
                Else
                    ReportBindingSource.DataMember = "Table1"
                End If
            Else
                ReportBindingSource.DataMember = "Table1"
            End If

            ' The name given here must match the dataset name declared inside each .rdlc layout
            ' for the report to find its fields.
            Dim datasourcedata As New Microsoft.Reporting.WinForms.ReportDataSource("DataSetReports", ReportBindingSource)

            ReportViewer1.LocalReport.DataSources.Clear()
            ReportViewer1.LocalReport.DataSources.Add(datasourcedata)

            ' Text left over from a list or continuation button is cleared so GetReport can set
            ' the default for the current form. Example: a 1095-B showing its main page has "View
            ' Part IV Cont."; it is cleared here and GetReport puts the same text back. "View Main
            ' 1095-B" contains neither word, so it survives and the continuation page stays.
            If (Report = "Summary Report") Then
                If btReport.Text.Contains("Cont.") OrElse btReport.Text.Contains("List") Then
                    btReport.Text = String.Empty
                End If
            End If

            ' GetReport both sets Cr1 and decrypts rows in the bound tables, so it must run after
            ' binding and before the path is handed to the viewer.
            GetReport(Report, Form, Copy, Continuation, PrintLayout, Page)

            ReportViewer1.LocalReport.ReportPath = Cr1

            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Reports")
            Return
        End Try

    End Sub

    ''' <summary>
    ''' Maps the report name and form code to a layout file, sets the window title and button
    ''' visibility, and decrypts ID columns in the bound tables. Only reports, forms and copies are
    ''' read.
    ''' </summary>
    Private Sub GetReport(ByRef reports As String, Optional ByRef forms As String = "", Optional ByRef copies As String = "",
                          Optional ByRef continuationPage As String = "", Optional ByRef layout As String = "",
                          Optional ByRef pages As String = "")
        Dim reportVM As New LanraNix.TaxSoftware.ViewModel.ReportContainerVm
        ' Example: an application folder of C:\App with a report folder of Reports gives
        ' C:\App\Reports\, so later code can append file names with +.
        ReportPath = Path.Combine(My.Application.Info.DirectoryPath, LanraNix.TaxSoftware.ViewModel.ReportContainerVm.ReportFolder & "\")

        ' A nonempty copies skips the whole selection, leaving Cr1 and the title as they were, for
        ' instance a path a caller put in the public Cr1 field.
        If copies = "" Then
            Select Case reports
                ' Cr1 is kept when already set, so the Payer or Payee list chosen by the click
                ' handler survives the rerun.
                Case "Master Database Report"
                    btReport.Visible = True
                    If (Cr1 = String.Empty) Then
                        Cr1 = ReportPath + "PayerList.rdlc"
                    End If

                    Me.Text = "View Master Reports"

                Case "Payer/Recipient Report"
                    btReport.Visible = False
                    Cr1 = ReportPath + "PayerInfo.rdlc"

                    Me.Text = "View Payer/Recipient Reports"

                Case "Company/Employee Report"
                    btReport.Visible = False
                    Cr1 = ReportPath + "PayerInfo.rdlc"

                    Me.Text = "View Company/Employee Reports"

                Case "Summary Report"
                    Me.Text = "View Summary Reports"

                    Select Case forms
                        Case "1098"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info1098.rdlc"
                        Case "1098-E"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info1098e.rdlc"
                        Case "1098-T"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info1098t.rdlc"
                        ' Both 1095 forms keep any button text and Cr1 already set, which is how
                        ' the continuation page chosen by a click persists through GetReport.
                        Case "1095-B"
                            btReport.Visible = True
                            If btReport.Text = String.Empty Then
                                btReport.Text = "View Part IV Cont."
                            End If
                            If Cr1 = String.Empty Then
                                Cr1 = ReportPath + "info1095B1.rdlc"
                            End If
                        Case "1095-C"
                            btReport.Visible = True
                            If btReport.Text = String.Empty Then
                                btReport.Text = "View Part III Cont."
                            End If
                            If Cr1 = String.Empty Then
                                Cr1 = ReportPath + "info1095C1.rdlc"
                            End If
                        Case "1099-A"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99a.rdlc"
                        Case "1099-B"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99b.rdlc"
                        Case "1099-C"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99c.rdlc"
                        Case "1099-CAP"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99Cap.rdlc"
                        Case "1099-DIV"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99div.rdlc"
                        Case "1099-G"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99g.rdlc"
                        Case "1099-INT"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99int.rdlc"
                        Case "1099-LTC"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99ltc.rdlc"
                        Case "1099-MISC"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99misc.rdlc"
                        Case "1099-OID"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99oid.rdlc"
                        Case "1099-PATR"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99Patr.rdlc"
                        Case "1099-Q"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99q.rdlc"
                        Case "1099-R"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99r.rdlc"
                        Case "1099-S"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99s.rdlc"
                        Case "1099-SA"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info99Sa.rdlc"
                        Case "3921"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info3921.rdlc"
                        Case "3922"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info3922.rdlc"
                        Case "5498"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info5498.rdlc"
                        Case "5498-ESA"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info5498Esa.rdlc"
                        Case "5498-SA"
                            btReport.Visible = False
                            Cr1 = ReportPath + "info5498Sa.rdlc"
                        Case "W-2G"
                            btReport.Visible = False
                            Cr1 = ReportPath + "infoW2g.rdlc"
                        Case "W-2"
                            btReport.Visible = False
                            Cr1 = ReportPath + "infow2.rdlc"
                    End Select
                ' Each If compares the form code separately; a code matching none of them leaves
                ' Cr1 holding its previous path.
                Case "Totals Report"
                    btReport.Visible = False

                    Me.Text = "View totals Reports"
                    If forms = "1098" Then
                        Cr1 = ReportPath + "info1098totals.rdlc"
                    End If
                    If forms = "1098-E" Then
                        Cr1 = ReportPath + "info1098etotals.rdlc"
                    End If
                    If forms = "1098-T" Then
                        Cr1 = ReportPath + "info1098ttotals.rdlc"
                    End If
                    If forms = "1099-A" Then
                        Cr1 = ReportPath + "info99atotals.rdlc"
                    End If
                    If forms = "1099-B" Then
                        Cr1 = ReportPath + "info99btotals.rdlc"
                    End If
                    If forms = "1099-C" Then
                        Cr1 = ReportPath + "info99ctotals.rdlc"
                    End If
                    If forms = "1099-CAP" Then
                        Cr1 = ReportPath + "info99Captotals.rdlc"
                    End If
                    If forms = "1099-DIV" Then
                        Cr1 = ReportPath + "info99divtotals.rdlc"
                    End If
                    If forms = "1099-G" Then
                        Cr1 = ReportPath + "info99Gtotals.rdlc"
                    End If
                    If forms = "1099-INT" Then
                        Cr1 = ReportPath + "info99inttotals.rdlc"
                    End If
                    If forms = "1099-LTC" Then
                        Cr1 = ReportPath + "info99Ltctotals.rdlc"
                    End If
                    If forms = "1099-MISC" Then
                        Cr1 = ReportPath + "info99misctotals.rdlc"
                    End If
                    If forms = "1099-OID" Then
                        Cr1 = ReportPath + "info99Oidtotals.rdlc"
                    End If
                    If forms = "1099-PATR" Then
                        Cr1 = ReportPath + "info99Patrtotals.rdlc"
                    End If
                    If forms = "1099-Q" Then
                        Cr1 = ReportPath + "info99qtotals.rdlc"
                    End If
                    If forms = "1099-R" Then
                        Cr1 = ReportPath + "info99Rtotals.rdlc"
                    End If
                    If forms = "1099-S" Then
                        Cr1 = ReportPath + "info99stotals.rdlc"
                    End If
                    If forms = "1099-SA" Then
                        Cr1 = ReportPath + "info99Satotals.rdlc"
                    End If
                    If forms = "3921" Then
                        Cr1 = ReportPath + "info3921totals.rdlc"
                    End If
                    If forms = "3922" Then
                        Cr1 = ReportPath + "info3922totals.rdlc"
                    End If
                    If forms = "5498" Then
                        Cr1 = ReportPath + "info5498totals.rdlc"
                    End If
                    If forms = "5498-ESA" Then
                        Cr1 = ReportPath + "info5498Esatotals.rdlc"
                    End If
                    If forms = "5498-SA" Then
                        Cr1 = ReportPath + "info5498Satotals.rdlc"
                    End If
                    If forms = "W-2G" Then
                        Cr1 = ReportPath + "infoW2gtotals.rdlc"
                    End If
                    ' W-2 totals use the infow3 layout rather than a name with a totals suffix.
                    If forms = "W-2" Then
                        Cr1 = ReportPath + "infow3.rdlc"
                    End If
                Case "Error"
                    btReport.Visible = False
                    Me.Text = "Import Error List"
                    Cr1 = ReportPath + "ErrorList.rdlc"
                Case "Efile"
                    btReport.Visible = False
                    Me.Text = "Efile List"
                    Cr1 = ReportPath + "efilelist.rdlc"
                Case "Export"
                    btReport.Visible = False
                    Me.Text = "Exported Payer/Recipients List"
                    Cr1 = ReportPath + "exported.rdlc"
            End Select
        End If

        ' Decryption is skipped for the list reports and for LaserGenerated and Preprinted. Those
        ' last two match no Case above, so they also leave Cr1 and the title unchanged.
        If reports <> "Error" And reports <> "LaserGenerated" And reports <> "Preprinted" _
            And reports <> "Efile" And reports <> "Export" Then

            ' Decryption writes the plain value back into the same cell of the bound Table1.
            ' Columns are checked by name, so a table lacking a column is simply left alone.
            For idx As Integer = 0 To DataSetReports.Tables("Table1").Rows.Count - 1

                If DataSetReports.Tables("Table1").Columns.Contains("R_SSN") Then

                    DataSetReports.Tables("Table1").Rows(idx)("R_SSN") = DataEncryption.Decrypt(DataSetReports.Tables("Table1").Rows(idx)("R_SSN").ToString())
                End If

                If DataSetReports.Tables("Table1").Columns.Contains("FEDERALID") Then
                    DataSetReports.Tables("Table1").Rows(idx)("FEDERALID") = DataEncryption.Decrypt(DataSetReports.Tables("Table1").Rows(idx)("FEDERALID").ToString())
                End If

                If DataSetReports.Tables("Table1").Columns.Contains("TaxId") Then
                    ' A TaxId already masked as "***" is left as is, because it is not an
                    ' encrypted value.
                    If Not DataSetReports.Tables("Table1").Rows(idx)("TaxId").Equals("***") Then
                        DataSetReports.Tables("Table1").Rows(idx)("TaxId") = DataEncryption.Decrypt(DataSetReports.Tables("Table1").Rows(idx)("TaxId").ToString())
                    End If

                End If
            Next
        End If

            ' Reads Table2 without checking it exists, so a Master report expects Dt2 to be
            ' supplied. Otherwise the lookup fails and ViewReport's Catch shows the message.
            If reports = "Master Database Report" Then
                For idx As Integer = 0 To DataSetReports.Tables("Table2").Rows.Count - 1

                    If DataSetReports.Tables("Table2").Columns.Contains("R_SSN") Then
                        DataSetReports.Tables("Table2").Rows(idx)("R_SSN") = DataEncryption.Decrypt(DataSetReports.Tables("Table2").Rows(idx)("R_SSN").ToString())
                    End If

                Next

            End If


            ' Tested on the form code alone, whatever the report type, and also needs Table2 to
            ' exist. Table1 was already handled by the loop above for non-list reports.
            If forms = "1095-B" OrElse forms = "1095-C" Then

                For idx As Integer = 0 To DataSetReports.Tables("Table2").Rows.Count - 1

                    If DataSetReports.Tables("Table2").Columns.Contains("FEDERALID") Then
                        DataSetReports.Tables("Table2").Rows(idx)("FEDERALID") = DataEncryption.Decrypt(DataSetReports.Tables("Table2").Rows(idx)("FEDERALID").ToString())
                    End If

                    If DataSetReports.Tables("Table2").Columns.Contains("R_SSN") Then
                        DataSetReports.Tables("Table2").Rows(idx)("R_SSN") = DataEncryption.Decrypt(DataSetReports.Tables("Table2").Rows(idx)("R_SSN").ToString())
                    End If

                Next

            End If

    End Sub



    ''' <summary>
    ''' Toggles the layout path and button caption as a pair, then rebuilds. Example: "View Part IV
    ''' Cont." becomes "View Main 1095-B" with info1095B2, and ViewReport then binds Table2. The
    ''' next click goes back to info1095B1 and Table1.
    ''' </summary>
    Private Sub btReport_Click(sender As Object, e As EventArgs) Handles btReport.Click
        ' If the caption matches none of the cases, Cr1 stays empty and GetReport picks the
        ' default layout for the current report.
        Cr1 = String.Empty

        If btReport.Text = "View Payee List" Then
            Cr1 = ReportPath + "PayeeList.rdlc"
            btReport.Text = "View Payer List"
        ElseIf btReport.Text = "View Payer List" Then
            Cr1 = ReportPath + "PayerList.rdlc"
            btReport.Text = "View Payee List"
        End If


        ' These tests see the caption already changed by the block above. The captions share no
        ' matching text, so one click changes at most one pair.
        If btReport.Text.Contains("View Part IV Cont.") Then
            Cr1 = ReportPath + "info1095B2.rdlc"
            btReport.Text = "View Main 1095-B"
        ElseIf btReport.Text.Contains("View Main 1095-B") Then
            Cr1 = ReportPath + "info1095B1.rdlc"
            btReport.Text = "View Part IV Cont."
        End If

        If btReport.Text.Contains("View Part III Cont.") Then
            Cr1 = ReportPath + "info1095C2.rdlc"
            btReport.Text = "View Main 1095-C"
        ElseIf btReport.Text.Contains("View Main 1095-C") Then
            Cr1 = ReportPath + "info1095C1.rdlc"
            btReport.Text = "View Part III Cont."
        End If

        ' Everything is rebuilt from the view model again, so the new Cr1 and caption take effect
        ' together with a fresh, decrypted copy of the data.
        ViewReport()
    End Sub

    ''' <summary>
    ''' Each pass takes the first table, clears its rows and detaches it from _dataset1. Detaching
    ''' shrinks the collection, so the loop finishes once every table has been removed.
    ''' </summary>
    Private Sub ReportContainer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        While _dataset1.Tables.Count > 0
            Dim drow As DataTable
            drow = _dataset1.Tables(0)
            drow.Clear()
            If _dataset1.Tables.CanRemove(drow) Then _dataset1.Tables.Remove(drow)
        End While
    End Sub

End Class
