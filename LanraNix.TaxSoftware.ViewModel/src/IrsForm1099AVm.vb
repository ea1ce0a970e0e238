''' <summary>1099-A (acquisition or abandonment of secured property): its boxes, saved to IrsFormData1099A.</summary>
Public Class IrsForm1099AVm
    Inherits RecipientFormVm

    ''' <summary>
    ''' Six entries shared by every instance: box 1 is a date, boxes 2 and 4 are amounts, box 5 is a
    ''' checkbox, and box 6 is split over two Text lines saved as Description1 and Description2.
    ''' </summary>
    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Date of lender's acquisition or knowledge of abandonment", "AcquisitionDate", BoxKind.[Date]),
        NewBox("2 Balance of principal outstanding", "AmtPrincipal"),
        NewBox("4 Fair market value of property", "AmtFairMarket"),
        NewBox("5 The borrower was personally liable for repayment of the debt", "IsLiable", BoxKind.Check),
        NewBox("6 Description of property (line 1)", "Description1", BoxKind.Text),
        NewBox("6 Description (line 2)", "Description2", BoxKind.Text)}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    ''' <summary>
    ''' Set per instance after the base constructor has run, like FormType and FormBoxes.
    ''' </summary>
    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099A"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._1099a
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
