''' <summary>
''' Brings a database from an older version to the program's current one with QueryBuilder's
''' update scripts. A probe (Check*, IsExisted*) that fails with a SQLite error runs its fix; the
''' data scripts guard themselves; every view is then rebuilt and Setting.TitleVersion set to
''' MdiHostVm.CurrentVersion. Each script runs on its own connection with no SQLiteTransaction
''' around it, as most hold their own BEGIN/COMMIT.
''' </summary>
Public Class DbUpdateVm

    Public Class ValueEventArgs
        Inherits EventArgs

        ''' <summary>The share of the update done, 0 to 100.</summary>
        Public ReadOnly Property Value As Integer

        Public Sub New(ByVal value As Integer)
            Me.Value = value
        End Sub
    End Class

    Public Event ValueChanged(sender As Object, e As ValueEventArgs)

    Public Sub Update()
        ' The order matters: the state IDs are copied into the form tables before StateCode is
        ' dropped; the 1099-B rebuild renames its table, which fails while any view is broken and
        ' leaves the 1099-B view broken, so it comes last before the views. The 1099-LTC and
        ' 1095-B probes have no fix: without their column the view is left as it is.
        Dim steps As New List(Of Action) From {
            Sub() Fix(QueryBuilder.IsExistedVersion(), QueryBuilder.CreateTitleVersionInSetting()),
            Sub() Fix(QueryBuilder.IsExistedOptionToEfile(), QueryBuilder.CreateOptionToEfilePreparer()),
            Sub() Fix("Select IsAvailableQA from SoftwareProductKey;", QueryBuilder.AddQaColumn()),
            Sub() Run(QueryBuilder.InsertNewProductKeys()),
            Sub() If Not HasProductKey(29) Then Run(QueryBuilder.InsertNewKey()),
            Sub() Run(QueryBuilder.UpdateLaserLinkXlTestSites()),
            Sub() Run(QueryBuilder.UpdateAcaTestSites()),
            Sub() Run(QueryBuilder.UpdateLaserLinkTestSites()),
            Sub() Run(QueryBuilder.UpdateTfpTestSites()),
            Sub() Run(QueryBuilder.UpdateTfpAmazon()),
            Sub() Fix(QueryBuilder.CheckDeadlineTable(), QueryBuilder.CreateFilingDeadlineTable()),
            Sub() Run(QueryBuilder.UpdateIrsDueDates()),
            Sub() Fix(QueryBuilder.ChecktopDomainTable(), QueryBuilder.CreateTopDomainListTable()),
            Sub() Fix(QueryBuilder.CheckStateIdStatus(), QueryBuilder.UpdateTaxTableWithStateId(), QueryBuilder.CreateNewStateIdTable()),
            Sub() Run(QueryBuilder.UpdateCountryList()),
            Sub() Run(QueryBuilder.UpdateFedIdList()),
            Sub() Run(QueryBuilder.UpdateForm1099DivTemplateRelation()),
            Sub() Run(QueryBuilder.ResetBusinessEntityExport()),
            Sub() Fix(QueryBuilder.Check1098Table(), QueryBuilder.CreateTable1098()),
            Sub() Fix(QueryBuilder.Check1099Gtable(), QueryBuilder.CreateTable1099G()),
            Sub() Fix(QueryBuilder.Check1099PatrTable(), QueryBuilder.CreateTable1099Patr()),
            Sub() Run(QueryBuilder.CreateTable1099R()),
            Sub() Run(QueryBuilder.CreateTableW3()),
            Sub() Fix(QueryBuilder.Check1094Ctable(), QueryBuilder.CreateTable1094C()),
            Sub() Fix(QueryBuilder.Check1099Btable(), QueryBuilder.CreateTable1099B()),
            Sub() Run(QueryBuilder.CreateViewFilers()),
            Sub() Run(QueryBuilder.CreateViewW2()),
            Sub() Run(QueryBuilder.CreateViewW2G()),
            Sub() Run(QueryBuilder.CreateView1098()),
            Sub() Run(QueryBuilder.CreateView1098Totals()),
            Sub() Run(QueryBuilder.CreateView1098T()),
            Sub() Run(QueryBuilder.CreateView1099B()),
            Sub() Run(QueryBuilder.CreateView1099C()),
            Sub() Run(QueryBuilder.CreateView1099Div()),
            Sub() Run(QueryBuilder.CreateView1099G()),
            Sub() Run(QueryBuilder.CreateView1099Int()),
            Sub() If Succeeds(QueryBuilder.Check1099Ltctable()) Then Run(QueryBuilder.CreateView1099Ltc()),
            Sub() Run(QueryBuilder.CreateView1099Misc()),
            Sub() Run(QueryBuilder.CreateView1099Patr()),
            Sub() Run(QueryBuilder.CreateView1099PatrTotals()),
            Sub() Run(QueryBuilder.CreateView1099R()),
            Sub() Run(QueryBuilder.CreateView1099S()),
            Sub() Run(QueryBuilder.CreateView1094B()),
            Sub() Run(QueryBuilder.CreateView1094C()),
            Sub() If Succeeds(QueryBuilder.Check1095Btable()) Then Run(QueryBuilder.CreateView1095B()),
            Sub() Run(QueryBuilder.CreateView1095C()),
            Sub() Run(QueryBuilder.UpdateTitleVersion(MdiHostVm.CurrentVersion))
        }
        For i = 0 To steps.Count - 1
            steps(i)()
            RaiseEvent ValueChanged(Me, New ValueEventArgs((i + 1) * 100 \ steps.Count))
        Next
    End Sub

    Private Shared Sub Run(ByVal script As String)
        DbUtils.ExecuteSqLiteNonQuery(BaseVm.ConnectionString, script)
    End Sub

    Private Shared Function Succeeds(ByVal probe As String) As Boolean
        Try
            DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, probe)
            Return True
        Catch ex As SQLiteException
            Return False
        End Try
    End Function

    Private Shared Sub Fix(ByVal probe As String, ByVal ParamArray scripts() As String)
        If Succeeds(probe) Then Return
        For Each script In scripts
            Run(script)
        Next
    End Sub

    ''' <summary>InsertNewKey has no guard of its own: a second run would break the primary key.</summary>
    Private Shared Function HasProductKey(ByVal id As Integer) As Boolean
        Return CInt(DbUtils.ExecuteSqLiteScalar(BaseVm.ConnectionString, "SELECT COUNT(*) FROM SoftwareProductKey WHERE Id = @Id;",
                                                 New SQLiteParameter() {New SQLiteParameter("@Id", id)})) > 0
    End Function
End Class
