''' <summary>1098 (mortgage interest statement): its boxes, saved to IrsFormData1098. The acquisition date's column is added by the database update (QueryBuilder.CreateTable1098).</summary>
Public Class IrsForm1098Vm
    Inherits RecipientFormVm

    ''' <summary>
    ''' Eighteen entries in box-number order, shared by all instances. Box 8 spans seven Text
    ''' entries (three address lines, four description lines) and box 10 two, each with its own
    ''' saved name. Boxes 3 and 11 are dates, box 9 is a whole number and box 7 a checkbox, and the
    ''' entries without a BoxKind are the amounts.
    ''' </summary>
    Private Shared ReadOnly Boxes As New List(Of FormBox) From {
        NewBox("1 Mortgage interest received from payer(s)/borrower(s)", "AmtMortgageInterest"),
        NewBox("2 Outstanding mortgage principal", "AmtOutstanding"),
        NewBox("3 Mortgage origination date", "OriginationDate", BoxKind.[Date]),
        NewBox("4 Refund of overpaid interest", "AmtOverPaid"),
        NewBox("5 Mortgage insurance premiums", "AmtInsurance"),
        NewBox("6 Points paid on purchase of principal residence", "AmtPointPaid"),
        NewBox("7 The address of the property securing the mortgage is the same as the payer's/borrower's", "IsSameAddress", BoxKind.Check),
        NewBox("8 Address of property securing mortgage (line 1)", "PropertyAddress1", BoxKind.Text),
        NewBox("8 Address (line 2)", "PropertyAddress2", BoxKind.Text),
        NewBox("8 Address (line 3)", "PropertyAddress3", BoxKind.Text),
        NewBox("8 Description of property (line 1)", "PropertyDesc1", BoxKind.Text),
        NewBox("8 Description (line 2)", "PropertyDesc2", BoxKind.Text),
        NewBox("8 Description (line 3)", "PropertyDesc3", BoxKind.Text),
        NewBox("8 Description (line 4)", "PropertyDesc4", BoxKind.Text),
        NewBox("9 Number of properties securing the mortgage", "NumberOfMortgage", BoxKind.Whole),
        NewBox("10 Other (line 1)", "Other1", BoxKind.Text),
        NewBox("10 Other (line 2)", "Other2", BoxKind.Text),
        NewBox("11 Mortgage acquisition date", "AcquisitionDate", BoxKind.[Date])}

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    ''' <summary>
    ''' These initializers run after MyBase.New returns, so TableName, FormType and FormBoxes are
    ''' not yet set while the base constructor runs.
    ''' </summary>
    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1098"
    Public Overrides ReadOnly Property FormType As IrsFormType = IrsFormType._1098
    ''' <summary>
    ''' Returns the shared list, not a copy.
    ''' </summary>
    Public Overrides ReadOnly Property FormBoxes As IList(Of FormBox) = Boxes
End Class
