''' <summary>The payers the main window's screens choose from (TaxPrint, DataList).</summary>
Partial Public Class MdiHostVm
    Public ReadOnly Property Filers As New List(Of FilerVm)

    ''' <summary>Reads every payer from the database into Filers.</summary>
    Public Sub GetFilers()
        Dim table = DbUtils.ExecuteSqLiteDataset(BaseVm.ConnectionString, QueryBuilder.GetFilers()).Tables(0)
        Filers.Clear()
        Filers.AddRange(table.Rows.Cast(Of DataRow)().Select(Function(r) New FilerVm(Me, r)))
    End Sub
End Class
