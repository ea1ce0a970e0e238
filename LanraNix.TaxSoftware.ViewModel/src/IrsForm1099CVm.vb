''' <summary>1099-C (cancellation of debt): its boxes, saved to IrsFormData1099C.</summary>
Public Class IrsForm1099CVm
    Inherits RecipientFormVm

    ''' <summary>
    ''' Eight entries shared by every instance: box 1 is a date, box 4 is split over two Text lines,
    ''' box 5 is a checkbox and box 6 is text. Boxes 2, 3 and 7 are amounts, since they give no
    ''' BoxKind.
    ''' </summary>
    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Date of identifiable event", "EventDate", BoxKind.[Date]),
        NewBox("2 Amount of debt discharged", "AmtDebt"),
        NewBox("3 Interest, if included in box 2", "AmtInterest"),
        NewBox("4 Debt description (line 1)", "Description1", BoxKind.Text),
        NewBox("4 Debt description (line 2)", "Description2", BoxKind.Text),
        NewBox("5 The debtor was personally liable for repayment of the debt", "IsLiable", BoxKind.Check),
        NewBox("6 Identifiable event code", "EventCode", BoxKind.Text),
        NewBox("7 Fair market value of property", "AmtFairMarket")}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    ''' <summary>
    ''' Initialized after MyBase.New returns, as are FormType and FormBoxes; FormBoxes hands out the
    ''' shared list itself.
    ''' </summary>
    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099C"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._1099c
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
