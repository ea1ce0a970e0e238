''' <summary>1099-SA (distributions from an HSA, Archer MSA, or Medicare Advantage MSA): its boxes, saved to IrsFormData1099SA.</summary>
Public Class IrsForm1099SaVm
    Inherits RecipientFormVm

    ''' <summary>
    ''' Box 5's account type is three separate checkboxes that share the label number 5, each with
    ''' its own column, so nothing here keeps more than one checked. Box 3's code is free text.
    ''' </summary>
    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Gross distribution", "AmtGrossDistribution"),
        NewBox("2 Earnings on excess contributions", "AmtEarnings"),
        NewBox("3 Distribution code", "DistributionCode", BoxKind.Text),
        NewBox("4 FMV on date of death", "AmtFairMarket"),
        NewBox("5 HSA", "IsHsa", BoxKind.Check),
        NewBox("5 Archer MSA", "IsArcherMsa", BoxKind.Check),
        NewBox("5 MA MSA", "IsMaMsa", BoxKind.Check)}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099SA"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._1099sa
    ''' <summary>
    ''' Every 1099-SA instance hands out this same shared list.
    ''' </summary>
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
