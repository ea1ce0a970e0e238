''' <summary>1099-CAP (changes in corporate control and capital structure): its boxes, saved to IrsFormData1099CAP.</summary>
Public Class IrsForm1099CapVm
    Inherits RecipientFormVm

    ''' <summary>
    ''' Four entries shared by all instances: a date, an amount, a whole number of shares and the
    ''' stock classes as text.
    ''' </summary>
    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Date of sale or exchange", "SaleDate", BoxKind.[Date]),
        NewBox("2 Aggregate amount received", "AmtAggregate"),
        NewBox("3 Number of shares exchanged", "NumberOfShares", BoxKind.Whole),
        NewBox("4 Classes of stock exchanged", "StockClasses", BoxKind.Text)}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099CAP"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._1099cap
    ''' <summary>
    ''' Every instance returns this same list object, so a change made through it would be seen by
    ''' all.
    ''' </summary>
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
