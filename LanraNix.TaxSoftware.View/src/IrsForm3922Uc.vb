Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 3922 (transfer of stock acquired through an employee stock purchase plan): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm3922Vm after Validator3922.
''' </summary>
Public Class IrsForm3922Uc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm3922Vm(Nothing), New Validator3922())
        InitializeComponent()
    End Sub
End Class
