Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation

''' <summary>
''' Form 3921 (exercise of an incentive stock option): the payer's and recipient's boxes and what DataList calls (IrsFormRecipientUc),
''' the form's boxes (designer), saved through IrsForm3921Vm after Validator3921.
''' </summary>
Public Class IrsForm3921Uc
    Inherits IrsFormRecipientUc

    Public Sub New()
        MyBase.New(New IrsForm3921Vm(Nothing), New Validator3921())
        InitializeComponent()
    End Sub
End Class
