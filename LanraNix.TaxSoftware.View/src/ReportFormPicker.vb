Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' Asks for the tax form a Summary or Totals report is run for. OK returns the chosen form type
''' in SelectedForm, as ReportContainer names it ("1099-MISC", "W-2", ...).
''' </summary>
Public Class ReportFormPicker

    Public Sub New(ByVal report As String)
        InitializeComponent()
        Text = report & ": Choose a Tax Form"
        cboForm.DataSource = ReportContainerVm.GetReportForms(report)
    End Sub

    Public ReadOnly Property SelectedForm As String
        Get
            Return CStr(cboForm.SelectedItem)
        End Get
    End Property
End Class
