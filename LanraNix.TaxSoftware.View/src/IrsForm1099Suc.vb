Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 1099-S (proceeds from real estate transactions): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm1099SVm after Validator1099S.
''' </summary>
Public Class IrsForm1099Suc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm1099SVm(Nothing), New Validator1099S())
        InitializeComponent()
    End Sub
End Class
