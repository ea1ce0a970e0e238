''' <summary>1099-OID (original issue discount): its boxes, saved to IrsFormData1099OID.</summary>
Public Class IrsForm1099OidVm
    Inherits RecipientFormVm

    ''' <summary>
    ''' Nineteen entries shared by every instance. Boxes 1 to 11 come first (box 7 is text, the rest
    ''' are amounts). Next come the FATCA and second-notice checkboxes, whose saved names "IsFATCA"
    ''' and "IsSecondTaxIdNoted" match the keys the BaseIrsFormVm forms use. Boxes 12 to 14 follow,
    ''' once for the first state and again for the second, in that order.
    ''' </summary>
    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Original issue discount", "AmtOriginalIssue"),
        NewBox("2 Other periodic interest", "AmtPeriodicInterest"),
        NewBox("3 Early withdrawal penalty", "AmtEarlyWithdrawal"),
        NewBox("4 Federal income tax withheld", "AmtFederalTax"),
        NewBox("5 Market discount", "AmtMaketDiscount"),
        NewBox("6 Acquisition premium", "AmtAcquisition"),
        NewBox("7 Description", "Description", BoxKind.Text),
        NewBox("8 Original issue discount on U.S. Treasury obligations", "AmtUsTreasury"),
        NewBox("9 Investment expenses", "AmtInvestment"),
        NewBox("10 Bond premium", "AmtBondPremium"),
        NewBox("11 Tax-exempt OID", "AmtTaxExemptOid"),
        NewBox("FATCA filing requirement", "IsFATCA", BoxKind.Check),
        NewBox("2nd TIN not.", "IsSecondTaxIdNoted", BoxKind.Check),
        NewBox("12 State", "State1", BoxKind.Text),
        NewBox("13 State identification no.", "StateIdNo1", BoxKind.Text),
        NewBox("14 State tax withheld", "StateTaxWithheld1"),
        NewBox("12 State (second)", "State2", BoxKind.Text),
        NewBox("13 State identification no. (second)", "StateIdNo2", BoxKind.Text),
        NewBox("14 State tax withheld (second)", "StateTaxWithheld2")}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    ''' <summary>
    ''' Initialized after MyBase.New returns, like FormType and FormBoxes, so none of them is set
    ''' during the base constructor.
    ''' </summary>
    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099OID"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._1099oid
    ''' <summary>
    ''' Returns the shared Boxes list itself.
    ''' </summary>
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
