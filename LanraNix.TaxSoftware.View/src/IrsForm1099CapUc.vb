Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 1099-CAP (changes in corporate control and capital structure): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm1099CapVm after Validator1099Cap.
''' </summary>
Public Class IrsForm1099CapUc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm1099CapVm(Nothing), New Validator1099Cap())
        InitializeComponent()
    End Sub
End Class
