''' <summary>1099-DIV (dividends and distributions): the boxes of the form, saved to IrsFormData1099Div.</summary>
Public Class IrsForm1099DivVm
    Inherits BaseIrsFormVm

    ''' <summary>
    ''' Amounts are held as typed strings without an Amt prefix; TaxColumns adds the prefix to the
    ''' key, so TotalDividends is saved as "AmtTotalDividends".
    ''' </summary>
    Public Property TotalDividends As String
    Public Property QualifiedDividends As String
    Public Property TotalCapital As String
    Public Property Sec1250Gain As String
    Public Property Sec1202Gain As String
    Public Property Collectibles As String
    Public Property NonDividend As String
    Public Property FederalTax As String
    Public Property Section199A As String
    Public Property Expenses As String
    Public Property ForeignTax As String
    ''' <summary>
    ''' Text, not an amount: saved as typed under "CountryPossession".
    ''' </summary>
    Public Property CountryPossession As String
    Public Property CashLiquidation As String
    Public Property NonCashLiquidation As String
    Public Property ExemptInterest As String
    Public Property BondInterest As String
    ''' <summary>
    ''' Saved as "IsFATCA" and "IsSecondTaxIdNoted", the same keys 1099-B and 1099-INT use for their
    ''' flags.
    ''' </summary>
    Public Property IsFatcaFilingRequirement As Boolean
    Public Property IsSecondTaxIdNotice As Boolean

    Public Sub New(ByVal recipient As RecipientVm)
        MyBase.New(recipient)
    End Sub

    Protected Overrides ReadOnly Property TableName As String = "IrsFormData1099Div"

    ''' <summary>
    ''' Builds the row to save, passing each amount through Amount and the other values unchanged.
    ''' Every property declared above appears once. State1, State2, StateIdNo1, StateIdNo2 and the
    ''' two StateTaxWithheld values are inherited. Their ID keys are spelled "StateIDNo1" and
    ''' "StateIDNo2" here but "StateIdNo1" and "StateIdNo2" in 1099-B. Each key must appear once, or
    ''' the initializer throws.
    ''' </summary>
    Protected Overrides Function TaxColumns() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object) From {
            {"AccountNumber", AccountNumber}, {"IsVoid", IsVoid}, {"IsCorrected", IsCorrected},
            {"IsFATCA", IsFatcaFilingRequirement}, {"IsSecondTaxIdNoted", IsSecondTaxIdNotice},
            {"AmtTotalDividends", Amount(TotalDividends)}, {"AmtQualifiedDividends", Amount(QualifiedDividends)},
            {"AmtTotalCapital", Amount(TotalCapital)}, {"AmtSec1250Gain", Amount(Sec1250Gain)},
            {"AmtSec1202Gain", Amount(Sec1202Gain)}, {"AmtCollectibles", Amount(Collectibles)},
            {"AmtNonDividend", Amount(NonDividend)}, {"AmtFederalTax", Amount(FederalTax)},
            {"AmtSection199A", Amount(Section199A)}, {"AmtExpenses", Amount(Expenses)},
            {"AmtForeignTax", Amount(ForeignTax)}, {"CountryPossession", CountryPossession},
            {"AmtCashLiquidation", Amount(CashLiquidation)}, {"AmtNonCashLiquidation", Amount(NonCashLiquidation)},
            {"AmtExemptInterest", Amount(ExemptInterest)}, {"AmtBondInterest", Amount(BondInterest)},
            {"State1", State1}, {"State2", State2}, {"StateIDNo1", StateIdNo1}, {"StateIDNo2", StateIdNo2},
            {"StateTaxWithheld1", Amount(StateTaxWithheld1)}, {"StateTaxWithheld2", Amount(StateTaxWithheld2)}}
    End Function
End Class
