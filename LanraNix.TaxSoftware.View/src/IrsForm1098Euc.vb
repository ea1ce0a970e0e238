Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 1098-E (student loan interest statement): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm1098EVm after Validator1098E.
''' </summary>
Public Class IrsForm1098Euc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm1098EVm(Nothing), New Validator1098E())
        InitializeComponent()
    End Sub
End Class
