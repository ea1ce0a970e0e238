Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 1099-A (acquisition or abandonment of secured property): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm1099AVm after Validator1099A.
''' </summary>
Public Class IrsForm1099Auc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm1099AVm(Nothing), New Validator1099A())
        InitializeComponent()
    End Sub
End Class
