Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 1099-Q (payments from qualified education programs): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm1099QVm after Validator1099Q.
''' </summary>
Public Class IrsForm1099Quc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm1099QVm(Nothing), New Validator1099Q())
        InitializeComponent()
    End Sub
End Class
