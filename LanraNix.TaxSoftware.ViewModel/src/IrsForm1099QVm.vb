''' <summary>1099-Q (payments from qualified education programs): its boxes, saved to IrsFormData1099Q.</summary>
Public Class IrsForm1099QVm
    Inherits RecipientFormVm

    ''' <summary>
    ''' Eight entries shared by every instance: three amounts, then five checkboxes. Box 5 has three
    ''' separate checkboxes (private program, state program, Coverdell ESA), each saved under its
    ''' own name.
    ''' </summary>
    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Gross distribution", "AmtGrossDistribution"),
        NewBox("2 Earnings", "AmtEarnings"),
        NewBox("3 Basis", "AmtBasis"),
        NewBox("4 Trustee-to-trustee transfer", "IsTrusteeTransfer", BoxKind.Check),
        NewBox("5 Qualified tuition program: private", "IsPrivateProgram", BoxKind.Check),
        NewBox("5 Qualified tuition program: state", "IsStateProgram", BoxKind.Check),
        NewBox("5 Coverdell ESA", "IsCoverdellEsa", BoxKind.Check),
        NewBox("6 The recipient is not the designated beneficiary", "IsNotBeneficiary", BoxKind.Check)}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099Q"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._1099q
    ''' <summary>
    ''' Returns the shared list object, the same for all instances; like TableName and FormType, it
    ''' is set only after MyBase.New returns.
    ''' </summary>
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
