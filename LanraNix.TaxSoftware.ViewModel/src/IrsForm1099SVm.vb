''' <summary>1099-S (proceeds from real estate transactions): its boxes, saved to IrsFormData1099S.</summary>
Public Class IrsForm1099SVm
    Inherits RecipientFormVm

    ''' <summary>
    ''' One entry per box, in form order, pairing the label shown with its IrsFormData1099S column.
    ''' Entries without a kind are the amount boxes, and box 3's address takes three text lines.
    ''' </summary>
    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Date of closing", "ClosingDate", BoxKind.[Date]),
        NewBox("2 Gross proceeds", "AmtGrossProceeds"),
        NewBox("3 Address or legal description (line 1)", "Description1", BoxKind.Text),
        NewBox("3 Address or legal description (line 2)", "Description2", BoxKind.Text),
        NewBox("3 Address or legal description (line 3)", "Description3", BoxKind.Text),
        NewBox("4 The transferor received or will receive property or services as part of the consideration", "IsServices", BoxKind.Check),
        NewBox("5 The transferor is a foreign person", "IsForeigner", BoxKind.Check),
        NewBox("6 Buyer's part of real estate tax", "AmtRealEstateTax")}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099S"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._1099s
    ''' <summary>
    ''' Returns the shared Boxes list itself, so a change made through it reaches every 1099-S view
    ''' model.
    ''' </summary>
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
