Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 1098 (mortgage interest statement): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm1098Vm after Validator1098.
''' </summary>
Public Class IrsForm1098Uc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm1098Vm(Nothing), New Validator1098())
        InitializeComponent()
    End Sub
End Class
