''' <summary>5498-SA (HSA, Archer MSA, or Medicare Advantage MSA information): its boxes, saved to IrsFormData5498SA.</summary>
Public Class IrsForm5498SaVm
    Inherits RecipientFormVm

    ''' <summary>
    ''' Boxes 1 to 5 are amounts. Box 6 splits into three checkboxes stored in IsHsa, IsArcherMsa
    ''' and IsMaMsa, the same column names the 1099-SA uses for its box 5, and nothing here keeps
    ''' only one of them checked. Box 3 holds next-year contributions apart from box 2's total.
    ''' </summary>
    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Employee or self-employed person's Archer MSA contributions made for the tax year", "AmtMsaContributions"),
        NewBox("2 Total contributions made in the tax year", "AmtTotalContributions"),
        NewBox("3 Total HSA or Archer MSA contributions made in the next year for the tax year", "AmtNextYearContributions"),
        NewBox("4 Rollover contributions", "AmtRollover"),
        NewBox("5 Fair market value of HSA, Archer MSA, or MA MSA", "AmtFairMarket"),
        NewBox("6 HSA", "IsHsa", BoxKind.Check),
        NewBox("6 Archer MSA", "IsArcherMsa", BoxKind.Check),
        NewBox("6 MA MSA", "IsMaMsa", BoxKind.Check)}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData5498SA"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._5498sa
    ''' <summary>
    ''' Every instance shares this one list.
    ''' </summary>
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
