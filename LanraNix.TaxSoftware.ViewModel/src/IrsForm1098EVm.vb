''' <summary>1098-E (student loan interest statement): its boxes, saved to IrsFormData1098E.</summary>
Public Class IrsForm1098EVm
    Inherits RecipientFormVm

    ''' <summary>
    ''' One list, built once and shared by every instance; two entries, the first an amount (it
    ''' gives no BoxKind) and the second a checkbox.
    ''' </summary>
    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Student loan interest received by lender", "AmtLoanInterest"),
        NewBox("2 Box 1 does not include loan origination fees and/or capitalized interest for loans made before September 1, 2004", "IsLoanOrigination", BoxKind.Check)}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1098E"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._1098e
    ''' <summary>
    ''' Hands out the shared Boxes list itself, so all instances return the same object.
    ''' </summary>
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
