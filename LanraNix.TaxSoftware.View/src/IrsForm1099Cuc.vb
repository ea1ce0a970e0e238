Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 1099-C (cancellation of debt): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm1099CVm after Validator1099C.
''' </summary>
Public Class IrsForm1099Cuc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm1099CVm(Nothing), New Validator1099C())
        InitializeComponent()
    End Sub
End Class
