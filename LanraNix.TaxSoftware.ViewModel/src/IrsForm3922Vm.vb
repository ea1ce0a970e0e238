''' <summary>3922 (transfer of stock acquired through an employee stock purchase plan): its boxes, saved to IrsFormData3922.</summary>
Public Class IrsForm3922Vm
    Inherits RecipientFormVm

    ''' <summary>
    ''' Three date boxes (1, 2 and 7) and four per-share amounts: AmtFMVGrant and AmtFMVExercise
    ''' keep the two market values apart. Box 8's as-if-exercised price has its own column,
    ''' AmtExercisePriceGrant, beside box 5's AmtExercisePrice. Box 6 is a Whole share count.
    ''' </summary>
    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Date option granted", "GrantDate", BoxKind.[Date]),
        NewBox("2 Date option exercised", "ExerciseDate", BoxKind.[Date]),
        NewBox("3 Fair market value per share on grant date", "AmtFMVGrant"),
        NewBox("4 Fair market value per share on exercise date", "AmtFMVExercise"),
        NewBox("5 Exercise price paid per share", "AmtExercisePrice"),
        NewBox("6 No. of shares transferred", "NumberOfShares", BoxKind.Whole),
        NewBox("7 Date legal title transferred", "TransferDate", BoxKind.[Date]),
        NewBox("8 Exercise price per share determined as if the option was exercised on the date in box 1", "AmtExercisePriceGrant")}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData3922"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._3922
    ''' <summary>
    ''' Every instance shares this one list.
    ''' </summary>
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
