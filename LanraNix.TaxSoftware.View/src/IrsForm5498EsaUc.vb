Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 5498-ESA (Coverdell ESA contribution information): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm5498EsaVm after Validator5498Esa.
''' </summary>
Public Class IrsForm5498EsaUc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm5498EsaVm(Nothing), New Validator5498Esa())
        InitializeComponent()
    End Sub
End Class
