Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 5498-SA (HSA, Archer MSA, or Medicare Advantage MSA information): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm5498SaVm after Validator5498Sa.
''' </summary>
Public Class IrsForm5498SaUc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm5498SaVm(Nothing), New Validator5498Sa())
        InitializeComponent()
    End Sub
End Class
