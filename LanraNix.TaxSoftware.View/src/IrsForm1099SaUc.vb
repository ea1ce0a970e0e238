Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 1099-SA (distributions from an HSA, Archer MSA, or Medicare Advantage MSA): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm1099SaVm after Validator1099Sa.
''' </summary>
Public Class IrsForm1099SaUc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm1099SaVm(Nothing), New Validator1099Sa())
        InitializeComponent()
    End Sub
End Class
