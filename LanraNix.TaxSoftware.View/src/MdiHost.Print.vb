''' <summary>The Print menu's "Print Tax Forms" opens the print screen inside the main window.</summary>
Partial Class MdiHost
    Private Sub mnuTaxPrint_Click(sender As Object, e As EventArgs) Handles mnuTaxPrint.Click
        ' The parent is set before Show: under Mono, TaxPrint's Load setting a new parent runs Load twice.
        Dim frmPrint As New TaxPrint(CurrMdiHostVm) With {.MdiParent = Me}
        frmPrint.Show()
    End Sub
End Class
