''' <summary>1099-PATR (taxable distributions received from cooperatives): the boxes of the form, saved to IrsFormData1099Patr.</summary>
Public Class IrsForm1099PatrVm
    Inherits BaseIrsFormVm

    ''' <summary>
    ''' Saved under "IsSecondTaxIdNoticed", not the "IsSecondTaxIdNoted" key other forms use for
    ''' this flag.
    ''' </summary>
    Public Property IsSecondTaxIdNotice As Boolean
    Public Property AmtPatronage As String
    Public Property AmtNonPatronage As String
    Public Property AmtPerUnit As String
    Public Property AmtFederalTax As String
    Public Property AmtRedemption As String
    Public Property AmtDomestic As String
    ''' <summary>
    ''' AmtQualified is saved as "AmtQualifiedPayment"; the other amounts keep their property names
    ''' as keys.
    ''' </summary>
    Public Property AmtQualified As String
    Public Property AmtInvestment As String
    Public Property AmtWorkCredit As String
    Public Property AmtAdjustment As String
    Public Property AmtOtherCredits As String
    ''' <summary>The other credits' description.</summary>
    Public Property OtherCredits As String

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    ''' <summary>
    ''' Set after MyBase.New returns, so it is not yet available inside the base constructor.
    ''' </summary>
    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099Patr"

    ''' <summary>
    ''' Builds the row to save: the eleven amounts go through Amount, while the flag and the
    ''' OtherCredits description pass unchanged. No state values are included, so inherited state
    ''' members play no part in this method's result.
    ''' </summary>
    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"AccountNumber", AccountNumber}, {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected},
            {"IsSecondTaxIdNoticed", IsSecondTaxIdNotice}, {"AmtPatronage", Amount(AmtPatronage)},
            {"AmtNonPatronage", Amount(AmtNonPatronage)}, {"AmtPerUnit", Amount(AmtPerUnit)},
            {"AmtFederalTax", Amount(AmtFederalTax)}, {"AmtRedemption", Amount(AmtRedemption)},
            {"AmtDomestic", Amount(AmtDomestic)}, {"AmtQualifiedPayment", Amount(AmtQualified)},
            {"AmtInvestment", Amount(AmtInvestment)}, {"AmtWorkCredit", Amount(AmtWorkCredit)},
            {"AmtAdjustment", Amount(AmtAdjustment)}, {"AmtOtherCredits", Amount(AmtOtherCredits)},
            {"OtherCredits", OtherCredits}}
    End Function
End Class
