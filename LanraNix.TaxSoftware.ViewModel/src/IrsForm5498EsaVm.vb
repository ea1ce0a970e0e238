''' <summary>5498-ESA (Coverdell ESA contribution information): its boxes, saved to IrsFormData5498ESA.</summary>
Public Class IrsForm5498EsaVm
    Inherits RecipientFormVm

    ''' <summary>
    ''' Both boxes are amounts, so neither passes a kind to NewBox; box 1 saves to AmtESA and box 2
    ''' to AmtRollover.
    ''' </summary>
    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Coverdell ESA contributions", "AmtESA"),
        NewBox("2 Rollover contributions", "AmtRollover")}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData5498ESA"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._5498esa
    ''' <summary>
    ''' Shared by every instance.
    ''' </summary>
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
