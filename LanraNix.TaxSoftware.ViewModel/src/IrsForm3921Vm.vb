''' <summary>3921 (exercise of an incentive stock option): its boxes, saved to IrsFormData3921.</summary>
Public Class IrsForm3921Vm
    Inherits RecipientFormVm

    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Date option granted", "GrantDate", BoxKind.[Date]),
        NewBox("2 Date option exercised", "ExerciseDate", BoxKind.[Date]),
        NewBox("3 Exercise price per share", "AmtExercisePrice"),
        NewBox("4 Fair market value per share on exercise date", "AmtFairMarket"),
        NewBox("5 No. of shares transferred", "NumberOfShares", BoxKind.Whole),
        NewBox("6 If other than transferor, name, address, and EIN of corporation whose stock is being transferred", "OtherCorporation", BoxKind.Text)}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData3921"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._3921
    ''' <summary>
    ''' Every instance shares this one list.
    ''' </summary>
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
