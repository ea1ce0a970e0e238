Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 1099-OID (original issue discount): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm1099OidVm after Validator1099Oid.
''' </summary>
Public Class IrsForm1099OidUc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm1099OidVm(Nothing), New Validator1099Oid())
        InitializeComponent()
    End Sub
End Class
